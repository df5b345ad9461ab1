''' <summary>
''' Lists users per faculty and group in a grid. The constructor stores a connection string in the
''' settings, then Load fills the group and faculty tables and walks every faculty-group pair,
''' querying that pair's users and adding one grid row per user.
''' </summary>
Public Class FConsultaUsuarios

    Private id_facultad As String
    Private id_grupo As String

    Public Sub New(ByVal cadena As String)
        InitializeComponent()
        My.Settings.ChangeConnectionString = cadena
    End Sub

    Private Sub CargaFacultad(ByVal facultad As String, ByVal grupo As String)
        If (facultad <> "" AndAlso grupo <> "") Then
            Me.XUsuariosxGrupoTableAdapter.Fill(Me.DataSet.XUsuariosxGrupo, CDec(grupo), facultad)
        End If
    End Sub

    Private Sub FConsultaUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both tables must be filled before MuestraDatos, which iterates them.
        Me.XGruposTableAdapter.Fill(Me.DataSet.XGrupos)
        Me.XFacultadesTableAdapter.Fill(Me.DataSet.XFacultades)
        MuestraDatos()
    End Sub

    Private Sub MuestraDatos()

        ' One query runs per pair: 3 faculties and 4 groups give 12 fills.
        For Each filaF As DataRow In Me.DataSet.XFacultades

            For Each filaG As DataRow In Me.DataSet.XGrupos
                CargaUsuarios(CStr(filaF("id_facultad")), CStr(filaG("id_grupo")))

                For Each fila As DataRow In Me.DataSet.XUsuariosxGrupo
                    DGUsuarios.Rows.Add(fila("id_usuario"), fila("usuario"), filaG("grupo"), filaF("facultad"))
                Next

            Next

        Next
    End Sub

    Private Sub CargaUsuarios(ByVal facultad As String, ByVal grupo As String)
        ' Empty ids skip the query; CDec throws for a non-numeric group id.
        If (facultad <> "" AndAlso grupo <> "") Then
            Me.XUsuariosxGrupoTableAdapter.Fill(Me.DataSet.XUsuariosxGrupo, CDec(grupo), facultad)
        End If
    End Sub
End Class
