Public Class SeguridadTests

    <Fact>
    Public Sub Usuario_inicia_sesion_y_recibe_sus_permisos()
        Dim IdUsuario = BaseDatos.AgregarFila("Usuario", "Usuario", "ana", "Clave", "secreta")
        BaseDatos.AgregarFila("Seguridad", "IdUsuario", IdUsuario, "Permiso", "Man_Cliente_Comercial")

        Assert.NotNull(UsuarioBL.Verificar("ana", "secreta"))
        Assert.True(Seguridad_BL.Man_Cliente_Comercial())
        Assert.False(Seguridad_BL.Man_Cliente_Finanzas())
    End Sub
End Class
