' Gathers the data for a new material on this form, validates it, and writes the material's
' sale-unit and warehouse rows into the database of each site ticked in the GCSedes grid. Clicking
' TBtnGenerar runs Validar, which fills the form-level fields idMtrTipo, idMtrFamilia,
' idSubFamilia, idTipIva and the three prices, and then calls recorrerTallasColores.
' CrearRLMatUdMedidaVenta and CrearMatAlmacen walk the same site grid and read EmpSede.BBDDLocal
' for each site. That flag decides whether the new key and the INSERT go through NegFichas or
' through the Remoto object from DondeBBDD. The price boxes share the ultimaCaja field: KeyUp
' stores which box was edited, and CalculoPrecioIva recomputes the other one. The search buttons
' must be used in order: type, then family, then subfamily.
Imports NEGGeneral.Globales
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils.Serializing
Imports System.Security.Cryptography
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

    'Funcion que suplee la funcion de crear RlMatUdMedida en el Módulo BAse y NOBase
    Private Sub CrearRLMatUdMedidaVenta(ByVal idMaterial As Integer)

        ' The table bound to the site grid drives the loop, and each row must have Seleccion and
        ' idSede columns.
        Dim TW_Sedes As New DataTable
        TW_Sedes = GCSedes.DataSource

        ' Declared once for the whole loop. Every site that reaches an INSERT assigns it first,
        ' from the local or the remote table.
        Dim idRLMatUdMedida As Integer

        For i = 0 To TW_Sedes.Rows.Count - 1
            If TW_Sedes.Rows(i).Item("Seleccion") = True Then
                Dim idSede As Integer = TW_Sedes.Rows(i).Item("idSede")
                Dim DatosSede As New DataTable
                ' The remote connection is resolved for every selected site, before the code knows
                ' whether that site is local.
                Dim RemotoSede As NEGFichas.Remoto = DondeBBDD(idSede)

                'Sabiendo la sedes comprobamos si está en la propia base de datos
                DatosSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idSede)
                ' A selected site with no EmpSede row is skipped without any message.
                If DatosSede.Rows.Count > 0 Then
                    ' BBDDLocal True means the site's data is in the same database NegFichas uses,
                    ' so the key comes from that database's RLMatUdMedida table.
                    If DatosSede.Rows(0).Item("BBDDLocal") Then
                        idRLMatUdMedida = NegFichas.CalcularIdMaximo("RLMatUdMedida")
                    Else
                        If DatosSede.Rows(0).Item("BBDDLocal") = False Then
                            Dim TW_sysobjects As New DataTable
                            ' A remote site is used only if its database has an object named
                            ' RLMatUdMedida. Without it, neither the key nor the insert happens
                            ' for that site.
                            TW_sysobjects = RemotoSede.EjecutarSelect("SELECT * FROM sysobjects WHERE name='RLMatUdMedida'")
                            If TW_sysobjects.Rows.Count > 0 Then
                                idRLMatUdMedida = RemotoSede.CalcularIdMaximo("RLMatUdMedida")
                            End If
                        End If

                    End If

                    ' Links the material to the sale unit chosen in cmbUdVenta with Compra=0,
                    ' Interna=0, Venta=1. For example, key 15, material 200 and unit 3 give
                    ' "VALUES( 15,200, 3,0, 0, 1)".
                    Dim CadenaSql As String = "INSERT INTO RLMatUdMedida ( " & _
                    " idRLMatUdMedida, idMaterial, " & _
                    " idTipUnidadMedida, Compra, " & _
                    " Interna, Venta)  VALUES(  " & _
                    idRLMatUdMedida & "," & idMaterial & ", " & _
                    " " & cmbUdVenta.SelectedValue & ",0, " & _
                    " 0, 1)"

                    ' The BBDDLocal routing is repeated for the insert. The remote branch queries
                    ' sysobjects again, so the insert runs only where the key was also computed.
                    If DatosSede.Rows(0).Item("BBDDLocal") = True Then
                        NegFichas.EjecutarSQL(CadenaSql)
                    Else
                        If DatosSede.Rows(0).Item("BBDDLocal") = False Then
                            Dim TW_sysobjects As New DataTable
                            TW_sysobjects = RemotoSede.EjecutarSelect("SELECT * FROM sysobjects WHERE name='RLMatUdMedida'")
                            If TW_sysobjects.Rows.Count > 0 Then
                                RemotoSede.EjecutarSQL(CadenaSql)
                            End If
                        End If
                    End If

                End If
            End If
        Next

    End Sub

    'Funcionque crea un material en todas los almacenes seleccionados
    Private Sub CrearMatAlmacen(ByVal idMaterial As Integer)
        ' The Try covers the whole loop. An exception at one site shows its message and stops the
        ' remaining sites, while inserts already run stay in place.
        Try
            Dim TW_Sedes As New DataTable
            TW_Sedes = GCSedes.DataSource

            For i = 0 To TW_Sedes.Rows.Count - 1
                If TW_Sedes.Rows(i).Item("Seleccion") = True Then
                    Dim idSede As Integer = TW_Sedes.Rows(i).Item("idSede")
                    Dim DatosSede As New DataTable
                    Dim RemotoSede As NEGFichas.Remoto = DondeBBDD(idSede)

                    'Sabiendo la sedes comprobamos si está en la propia base de datos
                    DatosSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idSede)
                    If DatosSede.Rows.Count > 0 Then
                        'Antes tenemos que llamar a una funcionq ue devuelva la sede
                        'Saber Almacen por Defecto en Local
                        If DatosSede.Rows(0).Item("BBDDLocal") Then
                            ' idMatAlmacen is assigned without a local declaration, so the value
                            ' from the last site processed remains after the call.
                            idMatAlmacen = NegFichas.CalcularIdMaximo("MatAlmacen")
                        Else
                            If DatosSede.Rows(0).Item("BBDDLocal") = False Then
                                ' Unlike the unit-of-measure routine, the remote branch here does
                                ' not check sysobjects before computing the key or inserting.
                                idMatAlmacen = RemotoSede.CalcularIdMaximo("MatAlmacen")
                            End If
                        End If

                        Dim Almacen As Integer
                        ' A site row with no warehouse set falls back to warehouse 1.
                        If IsDBNull(TW_Sedes.Rows(i).Item("idAlmacen")) Then
                            Almacen = 1
                        Else
                            Almacen = TW_Sedes.Rows(i).Item("idAlmacen")
                        End If


                        ' Creates the stock row with Predeterminado=1 and every other flag, limit
                        ' and stock at 0. For example, key 7, material 200 and warehouse 1 give
                        ' "VALUES( 7,200, 1,0, 0, 1, 0, 0,0,0,0 )".
                        Dim CadenaSql As String = "INSERT INTO MatAlmacen ( " & _
                        " idMatAlmacen, idMaterial, " & _
                        " idAlmacen,StockSeguridad, " & _
                        " LoteMin,Predeterminado, " & _
                        " Inventariado,GestionNumSerie, " & _
                        " StockNegativo,GestionPtoPedido,Stock)  VALUES(  " & _
                        idMatAlmacen & "," & idMaterial & ", " & _
                        " " & Almacen & ",0, " & _
                        " 0, 1, " & _
                        " 0, 0,0,0,0 )"

                        ' Same routing as the key calculation: the local database when BBDDLocal
                        ' is True, otherwise the site's remote connection.
                        If DatosSede.Rows(0).Item("BBDDLocal") = True Then
                            NegFichas.EjecutarSQL(CadenaSql)
                        Else
                            If DatosSede.Rows(0).Item("BBDDLocal") = False Then
                                RemotoSede.EjecutarSQL(CadenaSql)
                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMatAlmacen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the form boxes into the same fields Validar fills, but it does not replace empty
    ''' boxes with -1. An empty box makes CInt or CDbl throw, the message is shown, and the fields
    ''' assigned before that point keep their new values.
    ''' </summary>
    Private Sub crearObjetoMaterial()

        Try
            idMtrTipo = CInt(mtrtipo_0.Text)
            idMtrFamilia = CInt(txtmatanexo_3.Text)
            idSubFamilia = CInt(txtmatanexo_18.Text)
            idTipIva = CInt(cmbTipIva.SelectedValue)
            PVPVenta = CDbl(txtPVPVenta.Text)
            PVPVentaIVA = CDbl(txtPVPVentaIVA.Text)
            PVPCoste = CDbl(txtPVPCoste.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearObjetoMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the net and gross sale prices consistent with the rate of the selected IVA item.
    ''' ultimaCaja decides which of the two boxes is the source.
    ''' </summary>
    Private Sub CalculoPrecioIva()

        Try


            '"El Cálculo de Precio de venta sin IVA y con IVA, el formato de numero"
            Dim idTipIva As Integer
            Dim CalcPventa As Double
            Dim CalcPventaIva As Double
            ' Empty boxes are written back as 0 so that the CDbl calls below do not throw. The
            ' user sees the 0 in the box.
            If txtPVPVenta.Text = "" Then
                txtPVPVenta.Text = 0
            End If
            If txtPVPVentaIVA.Text = "" Then
                txtPVPVentaIVA.Text = 0
            End If
            CalcPventa = CDbl(txtPVPVenta.Text)
            CalcPventaIva = CDbl(txtPVPVentaIVA.Text)
            ' The rate is the third column (index 2) of the selected combo item. CInt rounds a
            ' fractional rate to a whole number. This local idTipIva hides the form-level field of
            ' the same name.
            idTipIva = CInt(cmbTipIva.SelectedItem(2))

            ' ultimaCaja is set only by the price boxes' KeyUp handler. Before either box has been
            ' typed in, neither branch runs and nothing is recomputed.
            If ultimaCaja = "TXTPVPVENTA" Then

                ' Net to gross. For example, 100 at a rate of 21 gives 100 + 21 = 121.
                CalcPventaIva = CalcPventa + (CalcPventa * (idTipIva / 100))

                ' The "#,##0.00" format adds group separators and two decimals for the current
                ' culture, and CDbl reads the text back under the same culture.
                txtPVPVentaIVA.Text = CalcPventaIva.ToString("#,##0.00")
            Else
                If ultimaCaja = "TXTPVPVENTAIVA" Then


                    ' Gross to net. For example, 121 at a rate of 21 gives 121 / 1.21 = 100.00.
                    CalcPventa = CalcPventaIva / (1 + (idTipIva / 100))

                    txtPVPVenta.Text = CalcPventa.ToString("#,##0.00")

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoPrecioIva", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when at least one site is selected and a name is given. With
    ''' chkmatanexo_23 checked and no company EAN, the user must also confirm. It also fills the
    ''' form-level fields used for the new material. On an exception the message is shown and the
    ''' result is False.
    ''' </summary>
    Private Function Validar() As Boolean
        ' An exception in the conversions below is caught at the end, and the function returns
        ' False even after Validar was already set to True.
        Try
            'Aqui vamos a ver si se genera.
            Dim CantidadSeleccionadas As Integer = 0
            '1º Almacenes Seleccionados
            Dim TW_almacenes As New DataTable
            TW_almacenes = GCSedes.DataSource

            ' Each row whose Seleccion is True counts toward the minimum of one selected site.
            For i = 0 To TW_almacenes.Rows.Count - 1
                If TW_almacenes.Rows(i).Item("Seleccion") Then
                    CantidadSeleccionadas = CantidadSeleccionadas + 1
                End If
            Next

            If CantidadSeleccionadas > 0 Then
                '2º Nombre 
                If text_2.Text = "" Then
                    MessageBox.Show("Para crear un material debe de asignar un nombre.", "Crear material - Nombre Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                Else
                    ' The company EAN is checked only when chkmatanexo_23 is ticked. Otherwise the
                    ' last branch accepts without asking.
                    If chkmatanexo_23.Checked Then
                        Dim EanFijado As Boolean = comprobacionEAN()
                        If EanFijado = False Then
                            'Creando el material sin EAN
                            Dim resultado As DialogResult = MessageBox.Show("No tiene definido su EAN. ¿Desea continuar? " & Chr(13) & Chr(10) & Chr(13) & Chr(10) & " · Sí, creará el material y por defecto se usará como EAN para la generación " & Chr(13) & Chr(10) & "   del codigo de barras: '000000' " & Chr(13) & Chr(10) & " · No, cancelará la creación del material " & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Para definir el EAN revise: Mantenimiento - Empresa - Datos Empresa - Anexo", "EAN no definido.", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                            If resultado = DialogResult.Yes Then
                                Validar = True

                                'Comprobar mtrTipo
                                If mtrtipo_0.Text = "" Then
                                    ' Empty type, family and subfamily boxes are filled with -1 so
                                    ' that CInt succeeds. The boxes keep showing -1 afterwards.
                                    mtrtipo_0.Text = -1
                                End If
                                'Comprobar Familia
                                If txtmatanexo_3.Text = "" Then
                                    txtmatanexo_3.Text = -1
                                End If
                                'Comprobar SubFamilia
                                If txtmatanexo_18.Text = "" Then
                                    txtmatanexo_18.Text = -1
                                End If

                                ' All three accepting branches fill the same form-level fields
                                ' from the form. Empty price boxes can still make CDbl throw,
                                ' which lands in the catch.
                                idMtrTipo = CInt(mtrtipo_0.Text)
                                idMtrFamilia = CInt(txtmatanexo_3.Text)
                                idSubFamilia = CInt(txtmatanexo_18.Text)
                                idTipIva = CInt(cmbTipIva.SelectedValue)
                                PVPVenta = CDbl(txtPVPVenta.Text)
                                PVPVentaIVA = CDbl(txtPVPVentaIVA.Text)
                                PVPCoste = CDbl(txtPVPCoste.Text)
                            Else
                                'Cancelar Generear Material
                                Return False
                            End If

                        Else
                            ' The EAN is present, so the material is accepted without any prompt.
                            Validar = True
                            'Creando el material con EAN
                            'Comprobar mtrTipo
                            If mtrtipo_0.Text = "" Then
                                mtrtipo_0.Text = -1
                            End If
                            'Comprobar Familia
                            If txtmatanexo_3.Text = "" Then
                                txtmatanexo_3.Text = -1
                            End If
                            'Comprobar SubFamilia
                            If txtmatanexo_18.Text = "" Then
                                txtmatanexo_18.Text = -1
                            End If

                            idMtrTipo = CInt(mtrtipo_0.Text)
                            idMtrFamilia = CInt(txtmatanexo_3.Text)
                            idSubFamilia = CInt(txtmatanexo_18.Text)
                            idTipIva = CInt(cmbTipIva.SelectedValue)
                            PVPVenta = CDbl(txtPVPVenta.Text)
                            PVPVentaIVA = CDbl(txtPVPVentaIVA.Text)
                            PVPCoste = CDbl(txtPVPCoste.Text)
                        End If
                    Else
                        ' The EAN check is off, so the same defaults and field filling as the
                        ' other branches apply.
                        Validar = True
                        'Comprobar mtrTipo
                        If mtrtipo_0.Text = "" Then
                            mtrtipo_0.Text = -1
                        End If
                        'Comprobar Familia
                        If txtmatanexo_3.Text = "" Then
                            txtmatanexo_3.Text = -1
                        End If
                        'Comprobar SubFamilia
                        If txtmatanexo_18.Text = "" Then
                            txtmatanexo_18.Text = -1
                        End If

                        idMtrTipo = CInt(mtrtipo_0.Text)
                        idMtrFamilia = CInt(txtmatanexo_3.Text)
                        idSubFamilia = CInt(txtmatanexo_18.Text)
                        idTipIva = CInt(cmbTipIva.SelectedValue)
                        PVPVenta = CDbl(txtPVPVenta.Text)
                        PVPVentaIVA = CDbl(txtPVPVentaIVA.Text)
                        PVPCoste = CDbl(txtPVPCoste.Text)
                    End If
                End If


            Else
                MessageBox.Show("Para crear un material debe de seleccional al menos un almacén.", "Crear material - Almacén", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Validar", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Looks only at the first row of EmpAnexo. A DBNull EAN becomes an empty string through
    ''' ToString, so a null counts as missing, and an empty table also returns False.
    ''' </summary>
    Private Function comprobacionEAN() As Boolean
        Dim EanFijado As String

        Dim TW_EanFijado As New DataTable
        TW_EanFijado = NegFichas.EjecutarSelect("SELECT * FROM EmpAnexo ")
        If TW_EanFijado.Rows.Count > 0 Then
            EanFijado = TW_EanFijado.Rows(0).Item("EAN").ToString

            If EanFijado = "" Then
                Return False
            Else
                Return True
            End If

        Else
            Return False
        End If


    End Function
    ''' <summary>
    ''' ValueMember and DisplayMember are set before DataSource. By the time the list is bound and
    ''' selection events fire, SelectedValue already gives the value column.
    ''' </summary>
    Private Sub CargarCombo(ByVal pValueMenber As String, ByVal pDisplayMenber As String, ByVal pCadenaSQL As String, ByVal pNameCMB As ComboBox)
        pNameCMB.ValueMember = pValueMenber
        pNameCMB.DisplayMember = pDisplayMenber
        pNameCMB.DataSource = NGSql.EjecutarSelect(pCadenaSQL)
    End Sub
    ''' <summary>
    ''' Wired only to BtnMtrTipo. Picking a type first clears the family through
    ''' LimpiarFamiliaMaterial, and the button's Tag tells the search form where to put the result.
    ''' </summary>
    Private Sub BtnBusqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMtrTipo.Click
        Dim XSql As String = CType(sender, KryptonButton).Name.ToUpper.ToString
        If XSql = "BTNMTRTIPO" Then LimpiarFamiliaMaterial()
        ' The type search calls the stored procedure with both filter arguments empty.
        Dim SQL As String = "EXEC PBuscar_mtrtipo '', ''"
        Dim FBuscar As New PREHerramientaBuscar.FRMBuscar(SQL, CType(BtnMtrTipo, Control).Tag.ToString, Me.JTab, "matanexo")
        NGGeneral.AbrirVentana(FBuscar, Me)
        If CType(sender, KryptonButton).Name.ToUpper.ToString = "BTNMTRTIPO" Then
            ' When AbrirVentana returns and a type has been filled in, the code passes it on to
            ' Enlazar_CheckCabecera.
            If mtrtipo_0.Text <> "" Then Enlazar_CheckCabecera(mtrtipo_0.Text)
        End If
    End Sub

    Private Sub BtnMrpFamilia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMrpFamilia.Click

        ' Family depends on the type: without a type the search is not opened.
        If mtrtipo_0.Text = "" Then
            System.Windows.Forms.MessageBox.Show("Antes de escoger la Familia de Material debes escoger el Tipo de Material", "Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim TW_MtrFamilia As New DataTable
        ' Counts the families of the chosen type first, so the search window is never opened on an
        ' empty list. Val turns non-numeric text into 0.
        TW_MtrFamilia = NGSql.EjecutarSelect(" SELECT * FROM MtrFamilia " & _
                                        " WHERE (idMtrTipo = " & Val(mtrtipo_0.Text) & ")")

        If TW_MtrFamilia.Rows.Count <= 0 Then
            MessageBox.Show("Este Tipo de Material no tiene ninguna familia de material dada de alta", "Comprobar Familia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            'Antes que nada hay que preguntar si se escogera el Tipo Producto 

            Dim SQL As String = "EXEC PBuscar_mtrfamilia " & Val(mtrtipo_0.Text) & ",''"
            Dim FBuscar As New PREHerramientaBuscar.FRMBuscar(SQL, CType(BtnMrpFamilia, Control).Tag.ToString, Me.JTab, "matanexo")
            NGGeneral.AbrirVentana(FBuscar, Me)
        End If

    End Sub

    Private Sub BtnSubFamilia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSubFamilia.Click

        ' Subfamily depends on the family, following the same pattern as the family button.
        If txtmatanexo_3.Text = "" Then
            System.Windows.Forms.MessageBox.Show("Antes de escoger la SubFamilia del Material debés escoger la Familia del Material", "SubFamilia Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim TW_SubFamilia As New DataTable
        ' Checks that the chosen family has subfamilies before opening the search, again using Val
        ' on the box text.
        TW_SubFamilia = NGSql.EjecutarSelect(" SELECT * FROM SubFamilia " & _
                                        " WHERE ( idMtrFamilia = " & Val(txtmatanexo_3.Text) & ")")

        If TW_SubFamilia.Rows.Count <= 0 Then
            MessageBox.Show("Esta Familia de Material no tiene ninguna SubFamilia dada de Alta", "Comprobar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            'Antes que nada hay que preguntar si se escogera el Tipo Producto 

            Dim SQL As String = "EXEC PBuscar_subfamilia " & Val(txtmatanexo_3.Text) & ",''"
            Dim FBuscar As New PREHerramientaBuscar.FRMBuscar(SQL, CType(BtnSubFamilia, Control).Tag.ToString, Me.JTab, "matanexo")
            NGGeneral.AbrirVentana(FBuscar, Me)
        End If

    End Sub

    ''' <summary>
    ''' Builds an EAN-13 code: "84", then the last six characters of the company EAN, then a
    ''' four-digit article number, then a check digit. The result is written into text_2.
    ''' </summary>
    Private Sub BtnGenerarCodebar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGenerarCodebar.Click

        Try

            'Los 2 primeros digitos son el pais, luego el código del prooveedor y por últumo el del producto
            If MessageBox.Show("¿Estas seguro que deseas generar el Código de Barras?", "Codigo Barras", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                Dim Pais As String
                Dim TW_EanEmpresa, TW_EanProveedor As New DataTable
                Dim RestantesEAN, Articulo, CodigoArticulo, CodigoBarras As String
                ' The integer 84 is stored as the string "84", which becomes the first two digits
                ' of the code.
                Pais = 84

                ' Rows(0) throws if cfgempresa is empty, and the catch below shows that message.
                TW_EanEmpresa = (NegFichas.EjecutarSelect("select RIGHT(ean,6) from cfgempresa"))
                RestantesEAN = TW_EanEmpresa.Rows(0).Item(0)

                ' Takes the code that sorts highest as text among those starting with 84, and
                ' reads the four characters before its check digit. For example, "8412345600127"
                ' gives RIGHT 5 "00127", then LEFT 4 "0012".
                TW_EanProveedor = (NegFichas.EjecutarSelect("SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material" & _
                                                        " WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY CodigoBarra DESC"))
                If TW_EanProveedor.Rows.Count < 1 Then
                    CodigoArticulo = "0001"
                Else
                    ' The next article number: "0012" becomes 13, stored as the string "13".
                    Articulo = CInt(TW_EanProveedor.Rows(0).Item(0)) + 1
                    ' Pads the number to four digits, so "13" becomes "0013". A number of five or
                    ' more digits is used as it is.
                    If Len(Articulo) = 1 Then
                        CodigoArticulo = "000" & Articulo
                    ElseIf Len(Articulo) = 2 Then
                        CodigoArticulo = "00" & Articulo
                    ElseIf Len(Articulo) = 3 Then
                        CodigoArticulo = "0" & Articulo
                    Else
                        CodigoArticulo = Articulo
                    End If
                End If

                CodigoBarras = Pais & RestantesEAN & CodigoArticulo
                Dim suma As Integer = 0
                ' EAN-13 weighting: starting from the rightmost digit, positions 0, 2, 4 and so on
                ' are multiplied by 3 and the rest by 1. For "841234560013" the sum is 75.
                For k As Integer = 0 To CodigoBarras.Length - 1
                    Dim d As Integer = CInt(CodigoBarras.Substring(CodigoBarras.Length - 1 - k, 1))
                    If k Mod 2 = 0 Then
                        suma = suma + d * 3
                    Else
                        suma = suma + d
                    End If
                Next
                ' The outer Mod 10 turns a sum that ends in 0 into a check digit of 0 instead of
                ' 10. A sum of 75 gives (10 - 5) Mod 10 = 5, so the code becomes "8412345600135".
                Dim digit As String = ((10 - (suma Mod 10)) Mod 10).ToString

                Dim CodigoBarra As String = CodigoBarras & digit
                text_2.Text = CodigoBarra

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' A new IVA rate is applied in the direction of the price box edited last.
    ''' </summary>
    Private Sub cmbTipIva_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipIva.SelectedIndexChanged

        CalculoPrecioIva()

    End Sub

    ''' <summary>
    ''' Reloads cmbComposicion with only the compositions linked through RlTejCom to the selected
    ''' fabric.
    ''' </summary>
    Private Sub cmbTejido_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTejido.SelectedIndexChanged
        CargarCombo("idTipComposicion", "desTipComposicion", "SELECT TipComposicion.* FROM RlTejCom " & _
                                                                     "INNER JOIN TipComposicion ON RlTejCom.idTipComposicion = TipComposicion.idTipComposicion " & _
                                                                     "WHERE RlTejCom.idTipTejido = " & cmbTejido.SelectedValue, cmbComposicion)
    End Sub

    ''' <summary>
    ''' Filters the size grid to the group whose id is in the first column of the selected item.
    ''' </summary>
    Private Sub cmbgrupotalla_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgrupotalla.SelectedIndexChanged
        GVTalla.Columns("idMtrGrupoTalla").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Value, "idMtrGrupoTalla=" & cmbgrupotalla.SelectedItem(0).ToString)
    End Sub

    Private Sub cmbComposicion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbComposicion.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Handles both price boxes. The upper-cased control name is matched against "TXTPVPVENTA" and
    ''' "TXTPVPVENTAIVA" in CalculoPrecioIva, and the other box is recomputed on every key release.
    ''' </summary>
    Private Sub txtPVPVentaIVA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPVPVenta.KeyUp, txtPVPVentaIVA.KeyUp
        ultimaCaja = CType(sender, CLPTextBox.TextBoxEx).Name.ToUpper
        CalculoPrecioIva()


    End Sub

    ''' <summary>
    ''' An emptied cost box is reset to 0 so that later CDbl calls on it do not throw.
    ''' </summary>
    Private Sub txtPVPCoste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPVPCoste.KeyUp
        If txtPVPCoste.Text = "" Then
            txtPVPCoste.Text = 0
        End If
    End Sub
    Private Sub TBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnGenerar.Click, TBtnVerSeleccionados.Click, TBtnTodas.Click
        Try
            ' Dispatches on the upper-cased name of the clicked button.
            Select Case CType(sender, KryptonButton).Name.ToUpper
                Case "TBTNGENERAR"
                    Dim Generar As Boolean = False
                    ' Generation runs only after Validar has returned True and filled the
                    ' form-level fields.
                    Generar = Validar()
                    If Generar Then
                        recorrerTallasColores()
                    End If
                Case "TBTNVERSELECCIONADOS"
                    ' Shows only sizes that belong to a group and are ticked.
                    GVTalla.Columns("idMtrGrupoTalla").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Value, "idMtrGrupoTalla Is not blank")
                    GVTalla.Columns("Seleccion").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Value, "Seleccion=True")
                Case "TBTNTODAS"
                    ' Clears only the Seleccion filter. Any filter on idMtrGrupoTalla stays as it
                    ' was.
                    GVTalla.Columns("Seleccion").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Value, "")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtn_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the form without doing anything else.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form in the same way as TBtnAceptar.
    ''' </summary>
    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

End Class
