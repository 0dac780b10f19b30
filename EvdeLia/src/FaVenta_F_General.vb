' Partial class of a financial record form that fills invoice header and line boxes from database
' lookups and sets up the line search boxes. The customer id in text_3 drives the address and
' payment-day lookups, and text_4 supplies the name shown when a lookup finds nothing. Search
' helpers set the entity and position on a box before a search window or lookup fills it. Most
' methods catch their own errors and show the message, but EstContabilizado passes errors on.
Imports NEGFichas
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports DevExpress.XtraEditors
Imports NEGPrilaLin
Imports CLPCheckBox
Imports CLPTextBox
Imports CLPComboBox
Imports DevExpress.Utils

Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Designer-declared controls; WithEvents lets handlers elsewhere in the class bind to them
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents text_29 As CLPTextBox.TextBoxEx
    Friend WithEvents text_30 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents txtfaventalin_17 As CLPTextBox.TextBoxEx
    Friend WithEvents txtfaventalin_18 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents text_32 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents text_33 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarclidomiciliofact As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_34 As CLPCheckBox.CheckBoxEx
    Friend WithEvents text_31 As CLPComboBox.ComboBoxEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Btn_Pry As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Returns the CONTABILIZADO value of the current invoice (idTabla). On any error the exception
    ''' is passed on to the caller. A missing invoice gives a table with no rows, so callers must
    ''' check Rows.Count before reading a value.
    ''' </summary>
    Private Function EstContabilizado() As DataTable
        Dim DatoEstContabilizado As DataTable = New DataTable
        Try
            ' idTabla is joined straight into the SQL text, so it must already hold a numeric id
            ' for the query to parse.
            DatoEstContabilizado = NegFicha.EjecutarSelect("SELECT CONTABILIZADO FROM FAVENTA WHERE (IDFAVENTA = " & idTabla & ")", General.tipoAcceso.LecturaSinRU)

            Return DatoEstContabilizado
        Catch ex As Exception

            Throw
        End Try
    End Function
    ''' <summary>
    ''' Sets fixed filter values on the line boxes, then chooses the search entity: "Material"
    ''' becomes "MaterialVenta", and any other name is used unchanged.
    ''' </summary>
    Private Sub BusquedaRadioButton(ByVal NombraTabla As String, ByVal sender As Object)

        txtfaventalin_6.Text = 1 'Tipo de documento para venta es Material
        txtfaventalin_4.Text = -1 ' Todas las referencias de cliente
        txtfaventalin_3.Text = -1 'Todas las familias de cliente

        txtfaventalin_5.CbBuscarPosicion = 2  'posicion en el text
        If NombraTabla = "Material" Then
            BtnBusquedaEspecial.Tag = NombraTabla & "Venta"
            txtfaventalin_5.CbBuscarEntidad = NombraTabla & "Venta"
        Else
            BtnBusquedaEspecial.Tag = NombraTabla
            txtfaventalin_5.CbBuscarEntidad = NombraTabla
        End If
        ' ultimoBoton keeps the clicked button so later code can tell which search was launched.
        ultimoBoton = sender
        ' The window opens with the sender's own Tag, which equals the value set above only when
        ' sender is BtnBusquedaEspecial. Sender must be a KryptonButton with a non-null Tag, or
        ' the cast or ToString throws.
        Me.LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender) 'lanza la ventana

    End Sub
    ''' <summary>
    ''' Only direct children of SplitContainer4.Panel2 are checked, so boxes inside nested
    ''' containers are not cleared.
    ''' </summary>
    Private Sub LimpiarCajasCabecera()

        For Each Columna As Object In Me.SplitContainer4.Panel2.Controls
            If TypeOf Columna Is CLPTextBox.TextBoxEx Then
                'Existe el control y es del tipo buscar
                If Columna.CbBuscarPosicion >= 0 And Columna.CbBuscarEntidad <> "CfgContador" And Columna.CbTipoTexto = CLPTextBox.TipTexto.Normal And Columna.CbBuscarEntidad <> "" Then
                    'Como es normal y es una caja dejo libre para modificar por el usuario
                    Columna.Text = ""
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' The predefined counter is applied only in insert mode, but NumOficial and idCfgContador are
    ''' refreshed from text_1 and text_11 in every mode.
    ''' </summary>
    Private Sub ComprobarContador()
        Try
            'Comprobar si tenemos un contador automático
            If CInt(estadoPrincipal) = ModoFichaEnum.Insertar Then
                NegFicha.ComprobarContadorPredefinido(text_1, text_11, text_35, idCfgCampo, tabla)
            End If
            NumOficial = text_1.Text
            idCfgContador = text_11.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim frm As New PREFormTabla.frmTabla
        Try
            ' Builds a type name from the running assembly name plus the class part of
            ' NomFormularioLlamador, then creates an instance only to read its tipoFormulario.
            frm = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NegGeneral.DameNombres(NomFormularioLlamador, General.tipNombre.Clase)).Unwrap, PREFormTabla.frmTabla)
            ' The flag is set on the form already open under NomFormularioLlamador, cast to the
            ' base type matching tipoFormulario. Any other type value does nothing. If no form of
            ' that name is open, the Nothing result throws and the error is shown.
            Select Case frm.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AbrirFormularioLLamadorBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is cleared when limpiar is False.
    ''' </summary>
    Private Sub LimpiarCajasDomicilioPredeterminado(ByVal limpiar As Boolean)
        If limpiar = True Then

            Me.text_6.Text = "" 'id
            Me.text_7.Text = "" 'Direccion
            Me.text_8.Text = "" 'Poblacion
            Me.text_9.Text = "" ' Provincia
            Me.text_10.Text = "" ' CP
        End If

    End Sub
    Private Sub EnlazarDomicilioPredeterminado()

        Try
            If Me.text_3.Text <> "" Then
                Dim Consulta As String
                ' CInt throws on a non-numeric customer id, and that error ends in the Catch. The
                ' WHERE test on the joined type table keeps only default addresses whose type row
                ' exists with id 4, so the outer join there filters like an inner join.
                Consulta = " SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia, CliDomicilio.CP FROM " & _
                                           "CliDomicilio LEFT OUTER JOIN  TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                                           " LEFT OUTER JOIN TIPDOMICILIOCLIENTE ON CLIDOMICILIO.IDTIPDOMICILIOCLIENTE = TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE " & _
                                           " WHERE (CliDomicilio.idCliente = " & CInt(Me.text_3.Text) & ") " & _
                                           " AND (CliDomicilio.Predeterminado = 1) AND  " & _
                                           "(TIPDOMICILIOCLIENTE.IDTIPDOMICILIOCLIENTE=4) "


                Dim dt As DataTable
                dt = NegFicha.EjecutarSelect(Consulta, General.tipoAcceso.LecturaSinRU)
                ' Boxes are cleared before the row check, so an address from an earlier customer
                ' does not remain when none is found.
                LimpiarCajasDomicilioPredeterminado(True)

                If dt.Rows.Count > 0 Then

                    ' Only the first row is used. Item indexes follow the SELECT order: 0 id, 1
                    ' address, 2 town, 3 province description, 4 postcode.
                    Me.text_6.Text = dt.Rows(0).Item(0).ToString 'id
                    Me.text_7.Text = dt.Rows(0).Item(1).ToString 'Direccion
                    Me.text_8.Text = dt.Rows(0).Item(2).ToString 'Poblacion
                    Me.text_10.Text = dt.Rows(0).Item(4).ToString 'CP
                    Me.text_9.Text = dt.Rows(0).Item(3).ToString ' Provincia


                Else
                    MessageBox.Show("El Cliente " & text_4.Text & vbCrLf & " no tiene ningún domicilio como predeterminado ", "Enlazar Domicilio Predeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub DiaDePago()


        Dim Consulta As String
        Dim dt As New DataTable

        Dim idCliente As Integer
        Try
            If Me.text_3.Text <> "" Then
                ' Implicit string-to-Integer conversion throws on non-numeric text, and the error
                ' is shown by the Catch.
                idCliente = Me.text_3.Text

                ' The inner join drops customers whose payment-day id has no TipDiaPago row, so
                ' they get the no-payment-day message.
                Consulta = " Select TipDiaPago.DesTipDiaPago,CliAnexo.idTipDiaPago " & _
                    " FROM CliAnexo " & _
                    " INNER JOIN  TipDiaPago ON CliAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago " & _
                    " WHERE idCliente = " & idCliente & ""
                dt = NegFicha.EjecutarSelect(Consulta, General.tipoAcceso.LecturaSinRU)
                If dt.Rows.Count > 0 Then
                    ' A null description leaves text_37 and text_26 holding their earlier values.
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then
                        Me.text_37.Text = dt.Rows(0).Item(0).ToString
                        Me.text_26.Text = dt.Rows(0).Item(1).ToString
                    End If

                Else

                    MessageBox.Show("El Cliente " & text_4.Text & vbCrLf & " no tiene ningún dia de pago asignada ", "DiaDePago", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiaDePago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub BorrarDatosPrecio()
        Me.txtfaventalin_9.Text = "" 'Descuento
        Me.txtfaventalin_7.Text = "" 'precio


    End Sub

    ''' <summary>
    ''' Both boxes are bound to the "tarifaprecio" search: discount reads result position 3 and
    ''' price reads position 2.
    ''' </summary>
    Private Sub DarPosicionyEntidadCajas()

        'Descuento
        Me.txtfaventalin_9.CbBuscarEntidad = ""
        'precio
        Me.txtfaventalin_7.CbBuscarEntidad = ""


        'Descuento
        Me.txtfaventalin_9.CbBuscarEntidad = "tarifaprecio"
        Me.txtfaventalin_9.CbBuscarPosicion = 3
        'precio
        Me.txtfaventalin_7.CbBuscarEntidad = "tarifaprecio"
        Me.txtfaventalin_7.CbBuscarPosicion = 2

    End Sub
    ''' <summary>
    ''' Clears the boxes, then writes the given values. The Double-to-text conversion uses the
    ''' current culture, so 12.5 shows as "12,5" where the comma is the decimal separator.
    ''' </summary>
    Private Sub UnaSolaTarifa(ByVal PrecioMaterial As Double, ByVal DescuentoMaterial As Double)
        Try
            BorrarDatosPrecio()
            Me.txtfaventalin_9.Text = DescuentoMaterial 'Descuento

            Me.txtfaventalin_7.Text = PrecioMaterial 'precio


        Catch ex As Exception
            MessageBox.Show(ex.Message, "UnaSolaTarifa", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
