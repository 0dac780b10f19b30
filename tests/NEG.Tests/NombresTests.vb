Imports NEGGeneral

' NEGGeneral.General.DameNombres: the names every list, record form, procedure and permission row are
' derived from, and the many names callers give to its rules.
<Collection("BaseDatosNEG")>
Public Class NombresTests

    <Fact>
    Public Sub DameNombresDerivaLosNombresDeUnFormulario()
        Dim gen As New General
        Assert.Equal("Cliente", gen.DameNombres("Cliente_T_General"))
        Assert.Equal("PCliente_T_General", gen.DameNombres("Cliente_T_General", General.tipNombre.P))
        Assert.Equal("Cliente_F_General", gen.DameNombres("Cliente_T_General", General.tipNombre.NOMF))
        Assert.Equal("Cliente_T_General", gen.DameNombres("Cliente_F_General", General.tipNombre.NOMT))
        Assert.Equal("Cliente_T_General", gen.DameNombres("opCliente_T_General", General.tipNombre.NOMTABRIR))
        Assert.Equal("PBuscar", gen.DameNombres("Cliente_T_General", General.tipNombre.PBUSCAR))
        ' A name without an underscore has no table part.
        Assert.Equal("Error", gen.DameNombres("Clientes"))
        Assert.Equal("Error", gen.DameNombres("Clientes", General.tipNombre.NOMF))
    End Sub

End Class
