''' <summary>
''' Checks sign-in through UsuarioBL.Verificar and the permission flags in Seguridad_BL, after
''' adding users and permission rows straight into BaseDatos. The asserts show the flags follow the
''' most recent Verificar call, so each Seguridad_BL check must come after a sign-in. A wrong
''' password grants nothing, and another user's session does not carry over those permissions. A
''' third test covers blocking and deleting a user by code, and creating, reading and deleting a
''' group.
''' </summary>
Public Class SeguridadTests

    <Fact>
    Public Sub Usuario_inicia_sesion_y_recibe_sus_permisos()
        Dim IdUsuario = BaseDatos.AgregarFila("Usuario", "Usuario", "ana", "Clave", "secreta")
        BaseDatos.AgregarFila("Seguridad", "IdUsuario", IdUsuario, "Permiso", "Man_Cliente_Comercial")

        Assert.NotNull(UsuarioBL.Verificar("ana", "secreta"))
        Assert.True(Seguridad_BL.Man_Cliente_Comercial())
        Assert.False(Seguridad_BL.Man_Cliente_Finanzas())
    End Sub

    <Fact>
    Public Sub Clave_errada_no_inicia_sesion_ni_hereda_permisos()
        Dim IdUsuario = BaseDatos.AgregarFila("Usuario", "Usuario", "beto", "Clave", "uno")
        BaseDatos.AgregarFila("Seguridad", "IdUsuario", IdUsuario, "Permiso", "Man_Cliente_Punto_Venta")
        Dim IdOtro = BaseDatos.AgregarFila("Usuario", "Usuario", "carla", "Clave", "dos")

        Assert.Null(UsuarioBL.Verificar("beto", "otra"))
        Assert.False(Seguridad_BL.Man_Cliente_Punto_Venta())
        Assert.NotNull(UsuarioBL.Verificar("carla", "dos"))
        ' Carla has no Seguridad row, so her session stays without beto's permission.
        Assert.False(Seguridad_BL.Man_Cliente_Punto_Venta())
        Assert.NotNull(UsuarioBL.Verificar("beto", "uno"))
        Assert.True(Seguridad_BL.Man_Cliente_Punto_Venta())
    End Sub

    <Fact>
    Public Sub Usuarios_y_grupos_se_crean_leen_bloquean_y_eliminan()
        BaseDatos.AgregarFila("Usuario", "Codigo_Usuario", "U77", "Usuario", "u77")
        Assert.True(UsuarioBL.Bloquear("U77"))
        Assert.Equal(1, UsuarioBL.ListaTodos().Select("Codigo_Usuario = 'U77'").Length)
        Assert.True(UsuarioBL.Eliminar("U77"))
        Assert.Empty(UsuarioBL.ListaTodos().Select("Codigo_Usuario = 'U77'"))
        ' A second delete of the same code finds nothing and returns False.
        Assert.False(UsuarioBL.Eliminar("U77"))

        Dim Grupo As New GrupoBE
        Dim IDGrupo = GrupoBL.Nuevo(Grupo)
        ' Leer hands back the same instance given to Nuevo; after Eliminar it no longer does.
        Assert.Same(Grupo, GrupoBL.Leer(IDGrupo))
        Assert.True(GrupoBL.Eliminar(IDGrupo))
        Assert.NotSame(Grupo, GrupoBL.Leer(IDGrupo))
    End Sub
End Class
