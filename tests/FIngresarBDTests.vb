<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FIngresarBDTests

    ''' <summary>
    ''' Control names of the four text fields, in the order that textos fills them: server,
    ''' database, user, password.
    ''' </summary>
    Private Shared ReadOnly Campos() As String = {"tbxServidor", "tbxBase", "tbxUsuario", "tbxPassword"}

    'Opens the dialog modally, as a caller does; once shown, types the four fields and clicks the button.
    Private Shared Function Abrir(ByVal dialogo As FIngresarBD, ByVal textos() As String, ByVal boton As String, Optional ByVal despues As Action = Nothing) As DialogResult
        ' The typing happens in the Shown handler because ShowDialog blocks until the dialog
        ' closes; this code runs inside the dialog's own message loop.
        AddHandler dialogo.Shown, Sub()
                                      For i As Integer = 0 To 3
                                          dialogo.Controls(Campos(i)).Text = textos(i)
                                      Next
                                      ' The button is found with searchAllChildren set to True,
                                      ' while the fields are looked up directly in
                                      ' dialogo.Controls.
                                      CType(dialogo.Controls.Find(boton, True)(0), Button).PerformClick()
                                      ' despues runs after PerformClick returns, so a test can
                                      ' look at a dialog the click left open and then close it.
                                      If despues IsNot Nothing Then despues()
                                  End Sub
        Return dialogo.ShowDialog()
    End Function

    <Fact>
    Public Sub ConectarConLosCuatroCamposDevuelveOKYLosDatos()
        Using dialogo As New FIngresarBD()
            Assert.Equal(DialogResult.OK, Abrir(dialogo, {"localhost", "administracion", "ana", "secreto"}, "bConectar"))
            Assert.Equal({"localhost", "administracion", "ana", "secreto"}, {dialogo.Servidor, dialogo.Base, dialogo.Usuario, dialogo.Password})
        End Using
    End Sub

    <Fact>
    Public Sub SeguirSinConexionCierraSinOK()
        Using dialogo As New FIngresarBD()
            ' Cancel must give a result other than OK and must leave Servidor and Password as
            ' Nothing.
            Assert.NotEqual(DialogResult.OK, Abrir(dialogo, {"localhost", "administracion", "ana", "secreto"}, "bCancelar"))
            Assert.Null(dialogo.Servidor)
            Assert.Null(dialogo.Password)
        End Using
    End Sub

    <Fact>
    Public Sub UnCampoVacioMuestraErrorYElDialogoSigueAbierto()
        ' Each pass blanks one field, from server through password, and uses a fresh dialog.
        For vacio As Integer = 0 To 3
            Dim textos() As String = {"localhost", "administracion", "ana", "secreto"}
            textos(vacio) = ""
            Dim errores As Integer = 0, seguiaAbierto As Boolean = False
            ' This Tick-based timer fires through whichever message loop is running, including the
            ' loop of a modal message box. Every 200 ms it closes the first form titled "ERROR"
            ' other than the dialog, and counts it.
            Using dialogo As New FIngresarBD(), cierraMensaje As New Timer() With {.Interval = 200}
                AddHandler cierraMensaje.Tick, Sub()
                                                   For Each abierto As Form In Application.OpenForms
                                                       If abierto IsNot dialogo AndAlso abierto.Text = "ERROR" Then
                                                           errores += 1
                                                           abierto.Close()
                                                           Exit For
                                                       End If
                                                   Next
                                               End Sub
                cierraMensaje.Start()
                Abrir(dialogo, textos, "bConectar", Sub()
                                                        ' Read before Close: the dialog must still be
                                                        ' visible, with DialogResult None, after the click.
                                                        seguiaAbierto = dialogo.Visible AndAlso dialogo.DialogResult = DialogResult.None
                                                        dialogo.Close()
                                                    End Sub)
                ' Exactly one error window must have appeared for the blank field.
                Assert.Equal(1, errores)
                Assert.True(seguiaAbierto, Campos(vacio))
                Assert.Null(dialogo.Servidor)
            End Using
        Next
    End Sub
End Class
