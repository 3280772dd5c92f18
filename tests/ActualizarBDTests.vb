''' <summary>
''' Checks that the Actualizar_BD_BL steps return True on their first call and False on any later
''' call, and that applying one step does not mark another as done; the two tests use different
''' steps, so their True expectations hold whichever test runs first.
''' </summary>
Public Class ActualizarBDTests

    <Fact>
    Public Sub Cada_paso_se_aplica_una_sola_vez()
        Assert.True(Actualizar_BD_BL.Campo_Add_flag_donacion())
        Assert.True(Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Compensaciones())
        Assert.True(Actualizar_BD_BL.Campo_add_FECHA_EMISION_vales_consumo())

        Assert.False(Actualizar_BD_BL.Campo_Add_flag_donacion())
        Assert.False(Actualizar_BD_BL.Campo_Add_IdAuditoria_Cabecera_Compensaciones())
        Assert.False(Actualizar_BD_BL.Campo_add_FECHA_EMISION_vales_consumo())
    End Sub

    <Fact>
    Public Sub Un_paso_aplicado_no_marca_otro()
        Assert.True(Actualizar_BD_BL.Campo_Add_flag_almacen_consignacion())
        Assert.False(Actualizar_BD_BL.Campo_Add_flag_almacen_consignacion())
        Assert.True(Actualizar_BD_BL.Campo_add_FECHA_CADUCIDAD_vales_consumo())
    End Sub
End Class
