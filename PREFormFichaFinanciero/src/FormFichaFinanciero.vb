''' <summary>
''' Base de los documentos financieros (pedidos, albaranes, facturas, presupuestos...): la ficha de
''' FormFicha con la cabecera en SplitContainer4.Panel2 y los totales en Panel1, leídos y grabados
''' con NEGFichas.Financiero, y el número oficial del contador del documento.
''' </summary>
Public Class FormFichaFinanciero

    ''' <summary>Estado del documento tal como lo comparan las fichas (valores de tipestadoPrincipal).</summary>
    Public Enum EstadoFicha As Integer
        InsercionL = 1
    End Enum

    Public Enum ModoFichaEnum As Integer
        Insertar = 1
    End Enum

    Protected NegGeneral As New Global.NEGGeneral.General
    Private mFinanciero As NEGFichas.Financiero

    Public NumOficial As String = ""
    Public idCfgContador As Integer = -1
    Public FormularioCargado As Boolean = False
    ''' <summary>Lo deja el paso de grabar: False cuando la validación o la grabación de la cabecera se detiene; la ficha sólo se cierra con True.</summary>
    Public Continuar As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        tipoFormularioFicha = "financiero"
    End Sub

    Public Overrides Sub CargaFormulario(ByVal dtSeguridadUsuario As DataTable, ByVal idUsuarioActual As Integer)
        FormularioCargado = False
        ' Los parámetros que las fichas leen de dtParametro (STOCKNEGATIVO, SNEGCC...) son las filas de CfgParametro.
        dtParametro.Clear()
        dtParametro.Merge(New DATConSQLServer.ConexionSQLSERVER().CargarDataTable("SELECT * FROM CfgParametro"))
        MyBase.CargaFormulario(dtSeguridadUsuario, idUsuarioActual)
        FormularioCargado = True
    End Sub

    Private ReadOnly Property Financiero() As NEGFichas.Financiero
        Get
            If mFinanciero Is Nothing Then mFinanciero = New NEGFichas.Financiero
            Return mFinanciero
        End Get
    End Property

    ''' <summary>La cabecera del documento está en SplitContainer4.Panel2 y sus totales en Panel1 (SplitContainer3.Panel2).</summary>
    Protected Overrides Sub RellenarCabecera()
        Financiero.RellenarText(Me, idTabla, SplitContainer3)
    End Sub

    Public Overrides Sub MetodoBotonAceptar()
        Continuar = False
        MyBase.MetodoBotonAceptar()
    End Sub

    Protected Overrides Sub GrabarCabecera()
        Continuar = Financiero.GrabarDatos(idTabla, "text", tabla, "campopadre", SplitContainer4, Name, Panel1)
    End Sub

    ''' <summary>Graba la cabecera y cierra la ficha, salvo que la grabación se haya detenido.</summary>
    Public Overrides Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Continuar = True
        If TBtnGuardar.Enabled Then MetodoBotonAceptar()
        If Continuar Then Me.Close()
    End Sub

    ''' <summary>Trazabilidad del documento: de dónde viene y adónde ha ido.</summary>
    Private Sub TBtnTrazabilidad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnTrazabilidad.Click
        Dim traza As New frmTrazabilidadCompra(tabla, idTabla, tablaRel)
        traza.ShowDialog(Me)
    End Sub

End Class
