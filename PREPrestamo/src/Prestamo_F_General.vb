' A partial form class that fills and clears the header and address boxes of a Prestamo record and
' opens search windows. LimpiarCajasCabecera and LimpiarCajasDomicilioPredeterminado empty text
' boxes. EnlazarDomicilioPredeterminado reads the client id in text_2, queries that client's
' default domicile and writes it into five boxes. ComprobarContador hands the counter boxes to
' NegFicha only while the form is inserting. LanzarVentanaBusqueda stores the searched table in
' casoBusqueda before opening FRMBuscar. Dt_DatosPrestamo returns the PRSLINEA ids of a given
' IDPRESTAMO.
Imports Janus.Windows.UI.Tab
Imports PREFormFichaFinanciero
Imports NEGGeneral.General
Imports NEGFicha
Imports PREHerramientaBuscar
Imports CLPTextBox
Partial Public Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses in the class can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents chkprepersonal_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents txtprslinea_19 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprslinea_18 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents personal1_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Proveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_5 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents cmbprsanexo_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtprsanexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprsanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents a As CLPTextBox.TextBoxEx
    Friend WithEvents Almacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents BtnMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtprslinea_21 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprslinea_20 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents txtprslinea_22 As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' Clears text only in TextBoxEx controls placed directly in SplitContainer4.Panel2, and reads
    ''' their Cb properties late-bound through Object.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()
        Dim obj As Object
        For Each obj In SplitContainer4.Panel2.Controls

            If TypeOf obj Is TextBoxEx Then
                ' The four tests are joined with And rather than AndAlso, so every test is
                ' evaluated. A box is emptied only when it has a search position of zero or more,
                ' a non-empty entity other than CfgContador, and the Texto text type. Boxes bound
                ' to CfgContador therefore keep their value.
                If obj.CbBuscarPosicion >= 0 And obj.CbBuscarEntidad <> "CfgContador" And obj.CbTipoTexto = TipTexto.Texto And obj.CbBuscarEntidad <> "" Then
                    obj.Text = ""
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' Runs only in the InsercionL state; in any other state the counter boxes are left untouched.
    ''' Errors are shown to the user as information and are not rethrown.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            If CType(Me.estadoPrincipal, Integer) = EstadoFicha.InsercionL Then
                ' si el contador es predefinido accede a cfgcontador y comprueba el valor para asignar y en caso de ser automático busca el maxId 
                NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_31, Me.idCfgCampo, Me.tabla)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' When limpiar is False nothing is changed, so the caller decides whether the five domicile
    ''' boxes are reset.
    ''' </summary>
    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        If limpiar Then
            text_22.Text = ""
            text_23.Text = ""
            text_24.Text = ""
            text_26.Text = ""
            text_25.Text = ""
        End If
    End Sub
    Private Sub EnlazarDomicilioPredeterminado()
        Try
            ' An empty client id skips the lookup completely and leaves the domicile boxes as they
            ' are.
            If text_2.Text = "" Then
            Else
                Dim consulta As String
                ' Long.Parse lets only a number reach the query text. For example, "0042" becomes
                ' 42 in the WHERE clause, while a non-numeric id throws and ends up in the Catch
                ' message.
                consulta = " SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia, CliDomicilio.CP FROM CliDomicilio LEFT OUTER JOIN  TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  WHERE (CliDomicilio.idCliente = " & Long.Parse(Me.text_2.Text).ToString & ")  AND (CliDomicilio.Predeterminado = 1)"
                Dim dt As DataTable
                dt = NegFicha.EjecutarSelect(consulta, tipoAcceso.Consulta)
                ' The boxes are cleared before the rows are checked, so a client with no default
                ' domicile does not keep the previous client's address.
                LimpiarCajasDomicilioPredeterminado(True)
                If dt.Rows.Count > 0 Then
                    ' asignamos a las cajas lo que nos han devuelto como domicilio predeterminado
                    text_22.Text = dt.Rows(0).Item(0).ToString
                    ' Only the first row is used. The query columns are id, Direccion, Poblacion,
                    ' DesTipProvincia and CP. Column 3 (province) goes into text_25 and column 4
                    ' (CP) goes into text_26, which is not the order the boxes are numbered in.
                    text_23.Text = dt.Rows(0).Item(1).ToString
                    text_24.Text = dt.Rows(0).Item(2).ToString
                    text_26.Text = dt.Rows(0).Item(4).ToString
                    text_25.Text = dt.Rows(0).Item(3).ToString
                Else
                    MessageBox.Show("El Cliente " & Me.text_4.Text & vbNewLine & " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' casoBusqueda is set first so that it already names the searched table when the window opens.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla
        'Para lanzar la ventana de filtrar o buscar los datos segun la tabla(nombretabla)
        Dim ventana As FRMBuscar
        ' The container passed to FRMBuscar depends on where the button sits. A SplitterPanel
        ' parent gives SplitContainer4 and a UITabPage parent gives JTab. Any other parent leaves
        ' ventana as Nothing, and it is passed to AbrirVentana as is.
        If TypeOf boton.Parent Is SplitterPanel Then
            ventana = New FRMBuscar(nombretabla, Me.SplitContainer4, tablaRel, dtSeguridadUsuarioFicha, idUsuario, False, 0, Nothing)
        ElseIf TypeOf boton.Parent Is UITabPage Then
            ventana = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            ventana = Nothing
        End If

        NegGeneral.AbrirVentana(ventana, Me, tipoFormulario.Busqueda)
    End Sub

    ''' <summary>
    ''' Caso is upper-cased before it is compared, so "lineas_id" matches "LINEAS_ID". Any other
    ''' Caso returns the new, empty DataTable without a query.
    ''' </summary>
    Private Function Dt_DatosPrestamo(ByVal idCaso As Integer, ByVal Caso As String) As DataTable
        Dim dt As New DataTable
        Try
            'Verificamos la aplicacion de caso a realizar
            Select Case Caso.ToUpper.ToString
                Case "LINEAS_ID"
                    dt = NegFicha.EjecutarSelect(" SELECT IDPRSLINEA   FROM PRSLINEA  " & _
                    " WHERE (IDPRESTAMO = " & idCaso & ")", tipoAcceso.Consulta)
            End Select
            Return dt
        Catch ex As Exception
            ' On an error, the exception is passed on to the caller.
            Throw
        End Try
    End Function

End Class
