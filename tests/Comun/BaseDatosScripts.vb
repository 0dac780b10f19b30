' Test databases loaded with the real scripts of database/ (every CODE_DESARROLLO_CD and _CS script in name order), and
' the administrators' permission table built from the menu rows as the main window hands it to the record forms.
Public Class BaseDatosScripts
    Inherits BaseDatosPruebas

    Public ReadOnly TablaSeguridad As String

    Protected Sub New(ByVal bdDatos As String, ByVal bdSeguridad As String, ByVal tablaSeguridad As String)
        MyBase.New(bdDatos, bdSeguridad)
        Me.TablaSeguridad = tablaSeguridad
        Ejecutar("SELECT CfgCampo.idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, idCfgTipoFicha, " &
                 "Ver, Crear, Modificar, Eliminar, Imprimir, Exportar INTO " & tablaSeguridad & " FROM " & bdSeguridad & ".dbo.CfgCampo CfgCampo " &
                 "INNER JOIN " & bdSeguridad & ".dbo.CfgRGruCam CfgRGruCam ON CfgCampo.idCfgCampo = CfgRGruCam.idCfgCampo WHERE CfgRGruCam.idCfgGrupo = 1")
    End Sub

    Public Shared ReadOnly Raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database"))

    Protected Overrides Sub Preparar()
        For Each par In {({"CODE_DESARROLLO_CD", BDDatos}), ({"CODE_DESARROLLO_CS", BDSeguridad})}
            For Each f As String In Directory.GetFiles(Path.Combine(Raiz, par(0)), "*.sql").OrderBy(Function(n) n, StringComparer.Ordinal)
                EjecutarScript(par(1), File.ReadAllText(f))
            Next
        Next
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function
End Class

''' <summary>A record form opened as the main window opens it from its list, its boxes, its related tables' list.</summary>
Public Module Fichas
    Public Function Abrir(Of T As Form)(ByVal ficha As T, ByVal id As Integer, ByVal seguridad As DataTable) As T
        Dim f As Object = ficha
        f.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        f.idTabla = id
        f.CargaFormulario(seguridad, 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    Public Function Caja(ByVal ficha As Form, ByVal nombre As String) As Object
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>A click on row fila of the related tables' list, as the user picks one.</summary>
    Public Sub MostrarRelacion(ByVal ficha As PREFormFicha.FormFicha, ByVal fila As Integer)
        ficha.TDBGridBTN.Row = fila
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TDBGridBTN, {EventArgs.Empty})
    End Sub
End Module
