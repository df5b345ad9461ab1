<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FIngresarBD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbxServidor = New System.Windows.Forms.TextBox()
        Me.tbxUsuario = New System.Windows.Forms.TextBox()
        Me.tbxPassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bCancelar = New System.Windows.Forms.Button()
        Me.bConectar = New System.Windows.Forms.Button()
        Me.label8 = New System.Windows.Forms.Label()
        Me.tbxBase = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbxServidor
        '
        Me.tbxServidor.Location = New System.Drawing.Point(31, 74)
        Me.tbxServidor.Name = "tbxServidor"
        Me.tbxServidor.Size = New System.Drawing.Size(317, 20)
        Me.tbxServidor.TabIndex = 1
        '
        'tbxUsuario
        '
        Me.tbxUsuario.Location = New System.Drawing.Point(31, 172)
        Me.tbxUsuario.Name = "tbxUsuario"
        Me.tbxUsuario.Size = New System.Drawing.Size(317, 20)
        Me.tbxUsuario.TabIndex = 3
        '
        'tbxPassword
        '
        Me.tbxPassword.Location = New System.Drawing.Point(31, 221)
        Me.tbxPassword.Name = "tbxPassword"
        Me.tbxPassword.Size = New System.Drawing.Size(317, 20)
        Me.tbxPassword.TabIndex = 4
        Me.tbxPassword.UseSystemPasswordChar = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(28, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Servidor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(28, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Usuario"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(28, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Contraseña"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(82, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(213, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "CONECTAR AL SERVIDOR"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.44186!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.7907!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.9759!))
        Me.TableLayoutPanel1.Controls.Add(Me.bCancelar, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bConectar, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(36, 270)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(304, 30)
        Me.TableLayoutPanel1.TabIndex = 32
        '
        'bCancelar
        '
        Me.bCancelar.BackColor = System.Drawing.Color.White
        Me.bCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bCancelar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCancelar.ForeColor = System.Drawing.Color.Red
        Me.bCancelar.Location = New System.Drawing.Point(172, 3)
        Me.bCancelar.Name = "bCancelar"
        Me.bCancelar.Size = New System.Drawing.Size(129, 23)
        Me.bCancelar.TabIndex = 6
        Me.bCancelar.Text = "Seguir sin conexión"
        Me.bCancelar.UseVisualStyleBackColor = False
        '
        'bConectar
        '
        Me.bConectar.BackColor = System.Drawing.Color.White
        Me.bConectar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bConectar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bConectar.ForeColor = System.Drawing.Color.Blue
        Me.bConectar.Location = New System.Drawing.Point(3, 3)
        Me.bConectar.Name = "bConectar"
        Me.bConectar.Size = New System.Drawing.Size(124, 23)
        Me.bConectar.TabIndex = 5
        Me.bConectar.Text = "Conectar"
        Me.bConectar.UseVisualStyleBackColor = False
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.BackColor = System.Drawing.Color.Transparent
        Me.label8.ForeColor = System.Drawing.Color.Navy
        Me.label8.Location = New System.Drawing.Point(28, 107)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(75, 13)
        Me.label8.TabIndex = 0
        Me.label8.Text = "Base de datos"
        '
        'tbxBase
        '
        Me.tbxBase.Location = New System.Drawing.Point(31, 123)
        Me.tbxBase.Name = "tbxBase"
        Me.tbxBase.Size = New System.Drawing.Size(317, 20)
        Me.tbxBase.TabIndex = 2
        '
        'FIngresarBD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(376, 332)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.tbxBase)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbxPassword)
        Me.Controls.Add(Me.tbxUsuario)
        Me.Controls.Add(Me.tbxServidor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "FIngresarBD"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conectar al servidor"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbxServidor As System.Windows.Forms.TextBox
    Friend WithEvents tbxUsuario As System.Windows.Forms.TextBox
    Friend WithEvents tbxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bCancelar As System.Windows.Forms.Button
    Friend WithEvents bConectar As System.Windows.Forms.Button
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents tbxBase As System.Windows.Forms.TextBox
End Class
