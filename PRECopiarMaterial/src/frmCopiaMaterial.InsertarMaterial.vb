Imports System.Data.SqlClient

Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

    Private Sub Insert_Material(ByVal pcaso As String, ByVal pidMaterial As Integer)
        Dim sSql As String
        Dim sCtas As String
        Dim sCtasVenta As String

        'Declaracion de las variables para cada tabla

        '----------------------------
        ' Tabla : MatMaterial


        Dim oDt As New DataTable
        Dim idMat As Integer
        Dim CodBarras As String
        Dim dato As Object


        Dim VTA As Integer
        Dim CMP As Integer
        Dim KTV As Integer
        Dim STK As Integer
        Dim SBP As Integer
        Dim intVenta As Integer
        Dim intCompra As Integer
        Dim intKitVenta As Integer

        '----------------------------
        ' Tabla : MatTalCol


        Dim idMatTalCol As Integer
        Dim idGrupoTalla As Integer
        Dim nIdTalla As Integer
        Dim nIdColor As Integer

        '----------------------------
        ' Tabla : MatPartida


        Dim idMatPartida As Integer
        Dim Cantidad As String

        '----------------------------
        ' Tabla : MatIdioma


        Dim idMatIdioma As Integer

        '----------------------------
        ' Tabla : MatEstructura


        Dim idMatEstructura As Integer

        '----------------------------
        ' Tabla : MatEspecificacion


        Dim idMatEspecificacion As Integer
        Dim Orden As Integer
        Dim Descripcion As String

        '----------------------------
        ' Tabla : MatAlternativo


        Dim idMatAlternativo As Integer
        Dim idMatSimilar As Integer
        Dim MaterialAlternativo As String
        Dim Observaciones As String

        '----------------------------
        ' Tabla : MatAlmacen


        Dim Almacen_Por_Defecto As Integer
        Dim Almacen_Inventario As Integer
        Dim Almacen_Numero_Serie As Integer
        Dim Almacen_Stock_Negativo As Integer
        Dim Almacen_Punto_Pedido As Integer
        Dim Almacen_Stock_Seguridad As String
        Dim Almacen_Lote_Minimo As String
        Dim Almacen_Stock_Real As String

        '----------------------------
        ' Tabla : MatAnexo


        Dim idMatAnexo As Integer
        Dim CoVenta As String
        Dim CoCompra As String
        Dim PesoBruto As Double
        Dim PesoNeto As Double
        Dim PtVenta As Integer
        Dim Iva2 As String
        Dim Precio_Venta As String
        Dim Precio_Coste As String
        Dim idMat_Stock As String
        Dim idMat_Precio_Venta As String
        Dim EnAlmacen As Integer

        '----------------------------
        ' Tabla : RlMatUdMedida


        Dim idRlMatUdMedida As Integer


        '----------------------------
        ' Tabla : MatUdMedidaAB


        Dim idMatUdMedidaAB As Integer
        Dim Factor As String

        '----------------------------
        ' Tabla : MatEtiquetas


        '----------------------------
        ' Tabla : RLMatPro


        Dim idRLMatPro As Integer

        Try

            ' For MATCARACTERISTICAS neither the id nor the source rows are loaded, and idMat and
            ' oDt keep their starting values.
            If pcaso.ToUpper() <> "MATCARACTERISTICAS" Then

                ' idMat from this call is used as it is by MATALMACEN and MATANEXO. The row-by-row
                ' cases fetch it again for each row, and MATERIAL uses pidMaterial instead.
                idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)

                oDt = FormarConsultaSql(pcaso)

            End If

            Select Case pcaso.ToUpper()

                Case "MATERIAL"

                    ' With the box ticked, generarCodeBar builds a new EAN-13, or returns "" after
                    ' a failure, which is then stored as an empty code. Unticked, the material
                    ' gets the marker ---.
                    If chkCodeBar.CheckState = CheckState.Checked Then
                        CodBarras = generarCodeBar()  'Valor parametrico para generar el CodeBar

                    Else

                        CodBarras = "---"
                    End If

                    ' The source flags are written as 1 or 0 so they can be joined into the
                    ' statement as numbers. MATERIAL reads only row 0, so it expects the source to
                    ' return at least one row.
                    If oDt.Rows(0).Item("Venta") = True Then
                        intVenta = 1
                    Else
                        intVenta = 0
                    End If

                    If oDt.Rows(0).Item("Compra") = True Then
                        intCompra = 1
                    Else
                        intCompra = 0
                    End If

                    If oDt.Rows(0).Item("KitVenta") = True Then
                        intKitVenta = 1
                    Else
                        intKitVenta = 0
                    End If

                    If oDt.Rows(0).Item("GestionStock") = True Then
                        STK = 1
                    Else
                        STK = 0
                    End If

                    If oDt.Rows(0).Item("SubProducto") = True Then
                        SBP = 1
                    Else
                        SBP = 0
                    End If

                    ' The column order in VALUES must match the MATERIAL table, because no column
                    ' list is given. The state id is copied from the source row as it is.
                    sSql = "INSERT INTO MATERIAL VALUES (  " & pidMaterial & "," & "@Descripcion," & "'" & CodBarras & "'," & "@FechaAlta," & " " & oDt.Rows(0).Item("idTipEstadoMaterial") & "," & " " & intVenta & "," & " " & intCompra & "," & " " & intKitVenta & "," & " " & STK & "," & " " & SBP & "," & "@Referencia)"

                    ' The new material gets today's date as its creation date and takes its name
                    ' and reference from the form, not from the source row.
                    ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"Descripcion", NomMaterial.Text}, {"FechaAlta", Date.Today}, {"Referencia", txtReferencia.Text}})

                Case "MATTALCOL"

                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE
                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            ' An empty size group, size or colour becomes 0. Text that is not a
                            ' whole number makes CInt raise an error, which ends this part at the
                            ' outer Catch, and rows inserted before it are kept.
                            If grupotalla.Text = "" Then
                                idGrupoTalla = 0
                            Else
                                idGrupoTalla = CInt(grupotalla.Text)
                            End If
                            If idtalla.Text = "" Then
                                nIdTalla = 0
                            Else
                                nIdTalla = CInt(idtalla.Text)
                            End If

                            If idColor.Text = "" Then
                                nIdColor = 0
                            Else
                                nIdColor = CInt(idColor.Text)
                            End If

                            ' Each source row gives only Modelo and Orden. Size, colour,
                            ' composition and fabric come from the form and are the same in every
                            ' row, with composition and fabric taken from column 0 of the selected
                            ' combo items.
                            sSql = "INSERT INTO MatTalCol VALUES (  " & idMat & "," & " " & pidMaterial & "," & " " & nIdTalla & "," & " " & nIdColor & "," & " " & cmbComposicion.SelectedItem(0) & ", " & "'" & cmbtejido.SelectedItem(0) & "'," & "@Modelo," & "'" & oDt.Rows(nFila).Item("Orden").ToString & "', " & " " & idGrupoTalla & ")"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"Modelo", oDt.Rows(nFila).Item("Modelo").ToString}})
                        Next

                    End If

                Case "MATPARTIDA"
                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE
                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            ' An empty quantity becomes 0. Otherwise its comma becomes a point so
                            ' the number reads as a SQL literal, so 12,5 goes in as 12.5.
                            If oDt.Rows(nFila).Item("Cantidad").ToString = "" Then
                                Cantidad = "0"
                            Else
                                Cantidad = Replace(oDt.Rows(nFila).Item("Cantidad"), ",", ".")
                            End If
                            ' Date and supplier are copied from the source row. The composition
                            ' and material type come from the form, so mtrtipo_id must hold a
                            ' number for the statement to be valid.
                            sSql = "INSERT INTO MatPartida  VALUES ( " & idMat & "," & " " & pidMaterial & "," & "@NumPartida," & "'" & oDt.Rows(nFila).Item("Fecha") & "'," & " " & oDt.Rows(nFila).Item("idProveedor") & "," & "'" & cmbComposicion.SelectedItem(0) & "'," & "@Modelo," & " " & Cantidad & "," & " " & mtrtipo_id.Text & ")"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"NumPartida", oDt.Rows(nFila).Item("NumPartida").ToString}, {"Modelo", oDt.Rows(nFila).Item("Modelo").ToString}})
                        Next
                    End If

                Case "MATIDIOMA"

                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE
                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            ' One name row is added for each language row in the source, and the
                            ' name text is passed as a parameter.
                            sSql = "INSERT INTO MatIdioma( idMatIdioma,idMaterial,idTipIdioma,NombreMaterial) VALUES ( " & idMat & "," & " " & pidMaterial & "," & " " & oDt.Rows(nFila).Item("idTipIdioma") & "," & "@NombreMaterial)"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"NombreMaterial", oDt.Rows(nFila).Item("NombreMaterial").ToString}})
                        Next

                    End If


                Case "MATESTRUCTURA"

                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE

                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            sSql = "INSERT INTO MatEstructura( idMatEstructura,idMaterial,idKitVenta,idTipUniMedInt,NombreKitVenta) VALUES (  " & idMat & "," & " " & pidMaterial & "," & " " & oDt.Rows(nFila).Item("idKitVenta") & "," & " " & oDt.Rows(nFila).Item("idTipUniMedInt").ToString & "," & "@NombreKitVenta)"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"NombreKitVenta", oDt.Rows(nFila).Item("NombreKitVenta").ToString}})
                        Next
                    End If

                Case "MATESPECIFICACION"

                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE
                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            ' Orden must convert to a whole number. A null or non-numeric value
                            ' raises an error and ends this part at the outer Catch.
                            sSql = "INSERT INTO MatEspecificacion VALUES (  " & idMat & ", " & pidMaterial & ", " & CInt(oDt.Rows(nFila).Item("Orden")) & ",@Descripcion)"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"Descripcion", oDt.Rows(nFila).Item("Descripcion").ToString}})
                        Next
                    End If

                Case "MATALTERNATIVO"


                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            'ACTUALIZAR EL IDMAX EN CADA BUCLE
                            idMat = NGFicha.CalcularIdMaximo(pcaso, NEGGeneral.General.tipoAcceso.Lectura)
                            ' idMaterialSimilar is copied as it is, so the new material points to
                            ' the same alternatives as the source.
                            sSql = "INSERT INTO MatAlternativo VALUES (  " & idMat & ", " & pidMaterial & ", " & CInt(oDt.Rows(nFila).Item("idMaterialSimilar")) & ",@MaterialAlternativo,@Observaciones)"
                            ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"MaterialAlternativo", oDt.Rows(nFila).Item("MaterialAlternativo").ToString}, {"Observaciones", oDt.Rows(nFila).Item("Observaciones").ToString}})
                        Next

                    End If

                ' MATALMACEN is built only from the form's warehouse fields, and oDt is not read.
                ' Empty quantity boxes become 0 before conversion.
                Case "MATALMACEN"

                    If Almacen_StockSeguridad.Text = "" Then
                        Almacen_Stock_Seguridad = "0"
                    Else
                        Almacen_Stock_Seguridad = Almacen_StockSeguridad.Text
                    End If

                    If Almacen_LoteMinimo.Text = "" Then
                        Almacen_Lote_Minimo = "0"
                    Else
                        Almacen_Lote_Minimo = Almacen_LoteMinimo.Text
                    End If
                    If Almacen_Stock.Text = "" Then
                        Almacen_Stock_Real = "0"
                    Else
                        Almacen_Stock_Real = Almacen_Stock.Text
                    End If


                    ' VALUES has no column list, so the order of the parts below must follow the
                    ' MatAlmacen table. Almacen_Id must hold a number.
                    sSql = "INSERT INTO MatAlmacen VALUES( "
                    sSql = sSql & idMat & ", "
                    sSql = sSql & pidMaterial & ", "
                    sSql = sSql & Almacen_Id.Text & ", "
                    sSql = sSql & "@StockSeguridad, "
                    sSql = sSql & "@LoteMinimo, "
                    ' A CheckState joined to the text gives its number, which is 0 for unchecked
                    ' and 1 for checked.
                    sSql = sSql & Almacen_Predetermiando.CheckState & ", "
                    sSql = sSql & Almacen_Inventariado.CheckState & ", "
                    sSql = sSql & Almacen_GestionNSerie.CheckState & ", "
                    sSql = sSql & Almacen_StockNegativo.CheckState & ", "
                    sSql = sSql & Almacen_PtoPedido.CheckState & ", "
                    sSql = sSql & "@Stock)"

                    ' CDbl reads the three quantities in the current culture. Text that is not a
                    ' number raises an error here, before any site is written.
                    ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"StockSeguridad", CDbl(Almacen_Stock_Seguridad)}, {"LoteMinimo", CDbl(Almacen_Lote_Minimo)}, {"Stock", CDbl(Almacen_Stock_Real)}})

                Case "MATANEXO"

                    If oDt.Rows.Count > 0 Then

                        ' Null account codes become empty text and null weights become 0, so the
                        ' later concatenation and conversions do not fail on DBNull.
                        If Not oDt.Rows(0).Item("CuentaContableVenta") Is DBNull.Value Then
                            sCtasVenta = oDt.Rows(0).Item("CuentaContableVenta")
                        Else
                            sCtasVenta = ""
                        End If

                        If Not oDt.Rows(0).Item("CuentaContableComp") Is DBNull.Value Then
                            sCtas = oDt.Rows(0).Item("CuentaContableComp")
                        Else
                            sCtas = ""
                        End If

                        If Not oDt.Rows(0).Item("PesoBruto") Is DBNull.Value Then
                            PesoBruto = oDt.Rows(0).Item("PesoBruto")
                        Else
                            PesoBruto = 0
                        End If

                        If Not oDt.Rows(0).Item("PesoNeto") Is DBNull.Value Then
                            PesoNeto = oDt.Rows(0).Item("PesoNeto")
                        Else
                            PesoNeto = 0
                        End If


                        If chkEnAlmacen.Checked Then
                            EnAlmacen = 1
                        Else
                            EnAlmacen = 0
                        End If

                        ' VentaMasIva holds the thousands-grouped text written by
                        ' CalculoPrecioIva. CDbl accepts the grouping in the current culture, so
                        ' 1,234.50 gives 1234.5 in an English culture.
                        If VentaMasIva.Text = "" Then
                            Iva2 = "0"
                        Else
                            Iva2 = VentaMasIva.Text
                        End If

                        If PrecioCoste.Text = "" Then
                            Precio_Coste = "0"
                        Else
                            Precio_Coste = PrecioCoste.Text
                        End If
                        If Almacen_Stock.Text = "" Then
                            idMat_Stock = "0"
                        Else
                            idMat_Stock = Almacen_Stock.Text
                        End If
                        If PrecioVenta.Text = "" Then
                            idMat_Precio_Venta = "0"
                        Else
                            idMat_Precio_Venta = PrecioVenta.Text
                        End If
                        ' Weights have their decimal comma changed to a point so they read as
                        ' literals, so 12,5 becomes 12.5. Purchase price, purchase date, supplier,
                        ' GenerarCaracteristicas and Iva are fixed at 0, '', -1, 0 and 0. Type,
                        ' family, subfamily and VAT rate come from the form and must be numeric.
                        sSql = "INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PesoBruto, PesoNeto, PrecioVenta, idTipIva, CuentaContableVenta, PrecMedComp, idProveedor, PrecUltComp, FechaUltComp, CuentaContableComp, idSubFamilia, Observaciones, PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen) VALUES ( " & idMat & "," & " " & pidMaterial & "," & " " & mtrtipo_id.Text & "," & " " & mtrfamilia_id.Text & "," & " @Stock," & " " & Replace(CStr(PesoBruto), ",", ".") & "," & " " & Replace(CStr(PesoNeto), ",", ".") & "," & " @PrecioVenta," & " " & Iva.SelectedItem(0) & "," & "'" & sCtasVenta & "',0,-1,0,''," & "'" & sCtas & "'," & " " & subfamilia_id.Text & "," & " @Observaciones," & " @PrecioVentaIva," & " @PrecioCoste," & " 0, 0, " & EnAlmacen & ")"
                        ' Stock and prices come from the form boxes, not the source row.
                        ' Observations come from row 0 of the source.
                        ejecutarConsulta(sSql, New Dictionary(Of String, Object) From {{"Stock", CDbl(idMat_Stock)}, {"PrecioVenta", CDbl(idMat_Precio_Venta)}, {"PrecioVentaIva", CDbl(Iva2)}, {"PrecioCoste", CDbl(Precio_Coste)}, {"Observaciones", oDt.Rows(0).Item("Observaciones").ToString}})

                    End If


                Case "RLMATUDMEDIDA"

                    ' One row is added for each ticked unit box, up to three, each with its own
                    ' new id. Only the matching Compra, Interna or Venta column is set to 1.
                    If chkUdCompra.Checked = True Then
                        idRlMatUdMedida = NGFicha.CalcularIdMaximo("RlMatUdMedida", NEGGeneral.General.tipoAcceso.Lectura)

                        sSql = "INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Compra) VALUES( " & idRlMatUdMedida & "," & " " & pidMaterial & "," & " " & cmbUdCompra.SelectedValue & "," & " 1)"
                        ' ejecutarConsulta shows its own error message and returns, so a failed
                        ' insert does not stop the next unit from being added.
                        ejecutarConsulta(sSql)

                    End If

                    If chkUdInterna.Checked = True Then
                        idRlMatUdMedida = NGFicha.CalcularIdMaximo("RlMatUdMedida", NEGGeneral.General.tipoAcceso.Lectura)

                        sSql = "INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Interna) VALUES( " & idRlMatUdMedida & "," & " " & pidMaterial & "," & " " & cmbUdInterna.SelectedValue & "," & " 1)"
                        ejecutarConsulta(sSql)

                    End If

                    If chkUdVenta.Checked = True Then
                        idRlMatUdMedida = NGFicha.CalcularIdMaximo("RlMatUdMedida", NEGGeneral.General.tipoAcceso.Lectura)
                        sSql = "INSERT INTO RlMatUdMedida (idRlMatUdMedida, idMaterial, idTipUnidadMedida, Venta) VALUES( " & idRlMatUdMedida & "," & " " & pidMaterial & "," & " " & cmbUdVenta.SelectedValue & "," & " 1)"
                        ejecutarConsulta(sSql)

                    End If

                Case "MATUDMEDIDAAB"


                    If oDt.Rows.Count > 0 Then
                        For nFila = 0 To oDt.Rows.Count - 1
                            ' One row is inserted for each source row, but the source values are
                            ' not read, so each insert uses the same form values. A factor of
                            ' exactly 1 or 0 adds nothing.
                            If TxtFactor.Text <> "1" And TxtFactor.Text <> "0" Then
                                'ACTUALIZAR EL IDMAX EN CADA BUCLE
                                idMatUdMedidaAB = NGFicha.CalcularIdMaximo("MatUdMedidaAB", NEGGeneral.General.tipoAcceso.Lectura)


                                ' Empty text passes the test above and is stored as factor 1. A
                                ' decimal comma becomes a point, so 2,5 is stored as 2.5.
                                If TxtFactor.Text = "" Then
                                    Factor = "1"
                                Else
                                    Factor = Replace(TxtFactor.Text, ",", ".")
                                End If

                                ' The sale and internal unit ids and their combo texts are stored
                                ' side by side. A quote in the combo text would end the string
                                ' literal.
                                sSql = "INSERT INTO MatUdMedidaAB VALUES( " & idMatUdMedidaAB & "," & " " & pidMaterial & "," & " " & cmbUdVenta.SelectedValue & ", " & "'" & CStr(cmbUdVenta.Text) & "', " & " " & cmbUdInterna.SelectedValue & ", " & "'" & CStr(cmbUdInterna.Text) & "', " & " " & Factor & ")"
                                ejecutarConsulta(sSql)


                            End If
                        Next
                    End If
                Case "MATETIQUETAS"
                    MsgBox("MATETIQUETAS")
                Case "RLMATPRO"
                    ' A row is added only when a supplier id is typed. The material id comes from
                    ' the form's idMaterialClonado field, not from pidMaterial, and the supplier
                    ' text must convert to a whole number.
                    If TxtProveedor_0.Text <> "" Then
                        idRLMatPro = NGFicha.CalcularIdMaximo("RLMatPro", NEGGeneral.General.tipoAcceso.Lectura)
                        sSql = "INSERT INTO RLMatPro (idRlMAtPro, idMaterial, idProveedor) VALUES(" & idRLMatPro & ", " & idMaterialClonado & ", " & CInt(TxtProveedor_0.Text) & ") "
                        ejecutarConsulta(sSql)
                    End If
            End Select

        Catch ex As Exception

            ' Errors from id lookups, loading and conversions reach this point, and the part name
            ' is used as the title. Rows already inserted on any site are kept.
            MessageBox.Show(ex.Message, pcaso.ToUpper, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try


    End Sub

End Class
