Imports ComponentFactory.Krypton.Toolkit

''' <summary>
''' Base de las fichas de una sola tabla, sin relaciones: las cajas text_n (Tag = índice de columna)
''' están en SplitContainer1.Panel2 y se leen y graban con NEGFichas.Simple.
''' </summary>
Public Class FormFichaSimple

    Public Event Event_TBtnAceptar_Click()
    Public Event Event_TBtnCerrar_Click()

    ''' <summary>Estado del registro; los valores coinciden con FormFicha.tipestadoPrincipal.</summary>
    Public Enum tipestadoPrincipal As Integer
        Editar = 0
        modificar = 0
        modificando = 0
        Nuevo = 1
        Insertar = 1
        CrearCopia = 2
    End Enum

    Private mNegFichas As New NEGFichas.General
    Private mSimple As New NEGFichas.Simple
    Private mNegGeneral As New Global.NEGGeneral.General

    Public idTabla As Integer
    Public tabla As String = ""
    Public tablaRel As String = ""
    Public idUsuario As Integer
    Public idCfgCampo As Integer = -1
    Public abiertoDesdeBusqueda As Boolean = False
    Public casoBusqueda As String = ""
    Public NomFormularioLlamador As String = ""
    Public tipoFormularioFicha As String = "simple"
    Public estadoPrincipal As tipestadoPrincipal = tipestadoPrincipal.Editar

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Guarda la seguridad y el usuario, crea el registro si es nuevo y rellena las cajas.</summary>
    Public Overridable Sub CargaFormulario(ByVal dtSeguridadUsuario As DataTable, ByVal idUsuarioActual As Integer)
        Try
            dtSeguridadUsuarioFicha = dtSeguridadUsuario
            idUsuario = idUsuarioActual
            tabla = mNegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.T)
            Dim filas() As DataRow = New DataRow() {}
            If dtSeguridadUsuarioFicha IsNot Nothing AndAlso dtSeguridadUsuarioFicha.Columns.Contains("NombreInterno") Then
                filas = dtSeguridadUsuarioFicha.Select("NombreInterno='op" & mNegGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.NOMT).Replace("'", "''") & "'")
            End If
            If filas.Length > 0 Then
                idCfgCampo = CInt(filas(0)("idCfgCampo"))
                If filas(0).Table.Columns.Contains("Modificar") Then TBtnAceptar.Enabled = CInt(filas(0)("Modificar")) <> 0
            End If

            If estadoPrincipal = tipestadoPrincipal.Nuevo Then
                idTabla = mNegFichas.CalcularIdMaximo(tabla)
                mNegFichas.insertarId(tabla, idTabla)
            End If
            ' Cada caja se enlaza a la columna de su Tag sin pasar valores en ningún sentido (las rellena RellenarText): así admite al escribir lo que su columna lee
            ' (CLPTextBox.TextBoxEx.Tipo: una caja de tipo numérico sobre una columna de texto, como el nombre, toma cualquier texto).
            Dim columnas As DataTable = New DATConSQLServer.ConexionSQLSERVER().CargarDataTable("SELECT * FROM " & tabla & " WHERE 1 = 0", , DATConSQLServer.ConexionSQLSERVER.tipoAcceso.acsSegu)
            For Each caja As TextBox In SplitContainer1.Panel2.Controls.OfType(Of TextBox)()
                caja.DataBindings.Clear()
                If IsNumeric(caja.Tag) AndAlso CInt(caja.Tag) < columnas.Columns.Count Then caja.DataBindings.Add("Text", columnas, columnas.Columns(CInt(caja.Tag)).ColumnName, False, DataSourceUpdateMode.Never).ControlUpdateMode = ControlUpdateMode.Never
            Next
            mSimple.RellenarText(Me, idTabla)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Formulario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Graba las cajas en el registro idTabla.</summary>
    Public Overridable Sub MetodoBotonAceptar()
        estadoPrincipal = tipestadoPrincipal.Editar
        mSimple.GrabarDatos(idTabla, "text", tabla, "campopadre", SplitContainer1, Name)
    End Sub

    ''' <summary>Graba y cierra la ficha.</summary>
    Public Overridable Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            MetodoBotonAceptar()
        Catch
            Exit Sub ' GrabarDatos ya mostró el error: la ficha sigue abierta con lo escrito
        End Try
        RaiseEvent Event_TBtnAceptar_Click()
        Me.Close()
    End Sub

    ''' <summary>Cierra la ficha sin grabar.</summary>
    Public Overridable Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        RaiseEvent Event_TBtnCerrar_Click()
        Me.Close()
    End Sub

End Class
