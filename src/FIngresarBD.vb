''' <summary>
''' Dialog that collects a server, database, user and password for a database connection. The
''' connect button checks that all four text boxes are non-empty and copies them into the public
''' properties. It then sets DialogResult to OK and closes, so a caller should read the properties
''' only after that result. The cancel button closes without touching the properties.
''' </summary>
Public Class FIngresarBD
    Private Sub FIngresarBD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Backing fields for the properties. The connect handler fills all four together, and only
    ''' after every check passes.
    ''' </summary>
    Dim _Servidor, _Base, _Usuario, _Password As String

    Public Property Servidor() As String
        Get
            Return _Servidor
        End Get
        Set(ByVal value As String)
            _Servidor = value
        End Set
    End Property

    Public Property Base() As String
        Get
            Return _Base
        End Get
        Set(ByVal value As String)
            _Base = value
        End Set
    End Property

    Public Property Usuario() As String
        Get
            Return _Usuario
        End Get
        Set(ByVal value As String)
            _Usuario = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property


    Private Sub BConectar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bConectar.Click
        ' The checks run in order: server, database, user, password. Only the first empty box is
        ' reported; with both server and database blank, only the server message appears. A box
        ' holding only spaces counts as filled.
        If tbxServidor.Text <> "" Then
            If tbxBase.Text <> "" Then
                If tbxUsuario.Text <> "" Then
                    If tbxPassword.Text <> "" Then
                        Servidor = tbxServidor.Text
                        Base = tbxBase.Text
                        Usuario = tbxUsuario.Text
                        Password = tbxPassword.Text
                        ' OK is set only on this path, after all four values are stored.
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    Else
                        MessageBox.Show("No se a ingresado una contraseña", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    MessageBox.Show("No se a ingresado un usuario", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("No se a ingresado una base de datos", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show("No se a ingresado un servidor", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub

    Private Sub BCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancelar.Click
        ' Closes without assigning the properties or DialogResult.
        Me.Close()
    End Sub


End Class
