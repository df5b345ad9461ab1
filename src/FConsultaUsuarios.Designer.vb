<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FConsultaUsuarios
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
        Me.components = New System.ComponentModel.Container()
        Me.DataSet = New Administracion_DLLS.DataSet1()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XFacultadesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XFacultadesTableAdapter = New Administracion_DLLS.DataSet1TableAdapters.XFacultadesTableAdapter()
        Me.XGruposTableAdapter = New Administracion_DLLS.DataSet1TableAdapters.XGruposTableAdapter()
        Me.xUsuariosXGrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XUsuariosxGrupoTableAdapter = New Administracion_DLLS.DataSet1TableAdapters.XUsuariosxGrupoTableAdapter()
        Me.DGUsuarios = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.id_usuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.usuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.facultad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XFacultadesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xUsuariosXGrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.CaseSensitive = True
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.EnforceConstraints = False
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "XGrupos"
        Me.GrupoBindingSource.DataSource = Me.DataSet
        '
        'XFacultadesBindingSource
        '
        Me.XFacultadesBindingSource.DataMember = "XFacultades"
        Me.XFacultadesBindingSource.DataSource = Me.DataSet
        '
        'XFacultadesTableAdapter
        '
        Me.XFacultadesTableAdapter.ClearBeforeFill = True
        '
        'XGruposTableAdapter
        '
        Me.XGruposTableAdapter.ClearBeforeFill = True
        '
        'xUsuariosXGrupoBindingSource
        '
        Me.xUsuariosXGrupoBindingSource.DataMember = "XUsuariosxGrupo"
        Me.xUsuariosXGrupoBindingSource.DataSource = Me.DataSet
        '
        'XUsuariosxGrupoTableAdapter
        '
        Me.XUsuariosxGrupoTableAdapter.ClearBeforeFill = True
        '
        'DGUsuarios
        '
        Me.DGUsuarios.AllowUserToAddRows = False
        Me.DGUsuarios.AllowUserToDeleteRows = False
        Me.DGUsuarios.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DGUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGUsuarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGUsuarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_usuario, Me.usuario, Me.grupo, Me.facultad})
        Me.DGUsuarios.Location = New System.Drawing.Point(17, 65)
        Me.DGUsuarios.Name = "DGUsuarios"
        Me.DGUsuarios.ReadOnly = True
        Me.DGUsuarios.RowHeadersVisible = False
        Me.DGUsuarios.Size = New System.Drawing.Size(464, 400)
        Me.DGUsuarios.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 19)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "CONSULTAR USUARIOS"
        '
        'id_usuario
        '
        Me.id_usuario.HeaderText = "ID"
        Me.id_usuario.Name = "id_usuario"
        Me.id_usuario.ReadOnly = True
        Me.id_usuario.Width = 50
        '
        'usuario
        '
        Me.usuario.HeaderText = "Usuario"
        Me.usuario.Name = "usuario"
        Me.usuario.ReadOnly = True
        Me.usuario.Width = 120
        '
        'grupo
        '
        Me.grupo.HeaderText = "Grupo"
        Me.grupo.Name = "grupo"
        Me.grupo.ReadOnly = True
        Me.grupo.Width = 154
        '
        'facultad
        '
        Me.facultad.HeaderText = "Facultad"
        Me.facultad.Name = "facultad"
        Me.facultad.ReadOnly = True
        Me.facultad.Width = 120
        '
        'FConsultaUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(499, 490)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGUsuarios)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(515, 529)
        Me.MinimumSize = New System.Drawing.Size(515, 529)
        Me.Name = "FConsultaUsuarios"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consultar Usuarios"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XFacultadesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xUsuariosXGrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As Administracion_DLLS.DataSet1
    Friend WithEvents XFacultadesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XFacultadesTableAdapter As Administracion_DLLS.DataSet1TableAdapters.XFacultadesTableAdapter
    Friend WithEvents GrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XGruposTableAdapter As Administracion_DLLS.DataSet1TableAdapters.XGruposTableAdapter
    Friend WithEvents xUsuariosXGrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XUsuariosxGrupoTableAdapter As Administracion_DLLS.DataSet1TableAdapters.XUsuariosxGrupoTableAdapter
    Friend WithEvents DGUsuarios As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents id_usuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents usuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grupo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents facultad As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
