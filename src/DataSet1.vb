'Typed DataSet of FConsultaUsuarios: its three tables, filled from PostgreSQL by the adapters below.
Public Class DataSet1
    Inherits DataSet

    ''' <summary>
    ''' The constructor adds the three tables; each table sets its own TableName, so the properties
    ''' below can find it by that name.
    ''' </summary>
    Public Sub New()
        Tables.Add(New XFacultadesDataTable())
        Tables.Add(New XGruposDataTable())
        Tables.Add(New XUsuariosxGrupoDataTable())
    End Sub

    Public ReadOnly Property XFacultades() As XFacultadesDataTable
        Get
            ' The cast holds because the constructor added an XFacultadesDataTable under exactly
            ' this name.
            Return CType(Tables("XFacultades"), XFacultadesDataTable)
        End Get
    End Property

    Public ReadOnly Property XGrupos() As XGruposDataTable
        Get
            Return CType(Tables("XGrupos"), XGruposDataTable)
        End Get
    End Property

    Public ReadOnly Property XUsuariosxGrupo() As XUsuariosxGrupoDataTable
        Get
            Return CType(Tables("XUsuariosxGrupo"), XUsuariosxGrupoDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Faculty ids are strings, such as "CIE" in the tests, while XGrupos keeps its ids as Decimal.
    ''' </summary>
    Public Class XFacultadesDataTable
        Inherits TypedTableBase(Of DataRow)

        Public Sub New()
            TableName = "XFacultades"
            Columns.Add("id_facultad", GetType(String))
            Columns.Add("facultad", GetType(String))
        End Sub
    End Class

    Public Class XGruposDataTable
        Inherits TypedTableBase(Of DataRow)

        Public Sub New()
            TableName = "XGrupos"
            ' Decimal, the same type as the grupo argument that XUsuariosxGrupoTableAdapter.Fill
            ' filters on.
            Columns.Add("id_grupo", GetType(Decimal))
            Columns.Add("grupo", GetType(String))
        End Sub
    End Class

    Public Class XUsuariosxGrupoDataTable
        Inherits TypedTableBase(Of DataRow)

        Public Sub New()
            TableName = "XUsuariosxGrupo"
            Columns.Add("id_usuario", GetType(Integer))
            Columns.Add("usuario", GetType(String))
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    'What the three adapters share: ClearBeforeFill and a Fill that connects with My.Settings.ConnectionString.
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' True by default, so each Fill replaces the table's rows; set it to False and a second
        ''' Fill appends to the rows already there.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        ''' <summary>
        ''' Each call opens its own connection from My.Settings.ConnectionString, runs sql with the
        ''' given parameters and returns the number of rows Fill loaded; an empty result returns 0.
        ''' </summary>
        Protected Function Llenar(ByVal tabla As DataTable, ByVal sql As String, ByVal ParamArray parametros() As NpgsqlParameter) As Integer
            If ClearBeforeFill Then tabla.Clear()
            Using conexion As New NpgsqlConnection(My.Settings.ConnectionString), adaptador As New NpgsqlDataAdapter(sql, conexion)
                ' With no parameters the ParamArray is an empty array, so AddRange adds nothing.
                adaptador.SelectCommand.Parameters.AddRange(parametros)
                ' Fill opens the closed connection and closes it again; Using disposes both even
                ' when the query throws, and the exception reaches the caller.
                Return adaptador.Fill(tabla)
            End Using
        End Function
    End Class

    Public Class XFacultadesTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DataSet1.XFacultadesDataTable) As Integer
            Return Llenar(dataTable, "SELECT id_facultad, facultad FROM facultades ORDER BY id_facultad")
        End Function
    End Class

    Public Class XGruposTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DataSet1.XGruposDataTable) As Integer
            Return Llenar(dataTable, "SELECT id_grupo, grupo FROM grupos ORDER BY id_grupo")
        End Function
    End Class

    Public Class XUsuariosxGrupoTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DataSet1.XUsuariosxGrupoDataTable, ByVal grupo As Decimal, ByVal facultad As String) As Integer
            ' Parameters bind by name to @grupo and @facultad. With the test data, grupo 8 and
            ' facultad "CIE" give users 2 and 4, and grupo 7 with "DER" gives 0 rows.
            Return Llenar(dataTable, "SELECT id_usuario, usuario FROM usuarios WHERE id_grupo = @grupo AND id_facultad = @facultad ORDER BY id_usuario", _
                          New NpgsqlParameter("grupo", grupo), New NpgsqlParameter("facultad", facultad))
        End Function
    End Class
End Namespace
