' Builds the header and lines of a special tariff for a chosen scope of materials. CrearTarifa
' takes a new tariff id and checks the scope fields in a fixed order. It then calls the method for
' the first filled field: a material attribute, a warehouse or a supplier. Each of those methods
' selects the materials, inserts the tariff header with InsertTarifa_Sql, and writes one line per
' material with InsertTarLineas_Sql, either directly or through OpcionRB_Sql. A line price is a
' base price, optionally less a supplier discount, raised by the TxTincremento percentage. Every
' method shows its own errors in a message box and does not rethrow them.
Imports NEGGeneral
Imports NEGFichas
Imports System.Windows.Forms
Partial Public Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    '13/10/2010
    '------------------------------------------------

    'Negocio para la ficha con la que queremos trabajar.
    '------------------------------------------------

    'Esta funcion se encarga de crear las lineas de tarifa
    '------------------------------------------------
    Private Sub OpcionRB_Sql(ByVal Dt As DataTable, ByVal idTarifa As Integer, ByVal Column As String, ByVal OpcionRB As String)
        ' Writes one tariff line per row of Dt. The branch is chosen by OpcionRB, which callers
        ' pass as the upper-cased TxTopcion text, and Column names the price column read from the
        ' EnlazarPrecio result. An OpcionRB matching no case writes nothing.
        Dim Dt1 As New DataTable
        Dim i As Integer
        Dim Precio As Double
        Try

            Select Case OpcionRB.ToUpper

                ' Supplier option: ProGenId holds the supplier. If ComprobarRlMatProv finds a link
                ' between material and supplier, the supplier price less its discount is the base;
                ' otherwise the material's cost price is.
                Case "RBTNPROVEEDOR"
                    For i = 0 To Dt.Rows.Count - 1
                        If ComprobarRlMatProv(Dt.Rows(i)("IDMATERIAL"), CInt(ProGenId.Text)) = True Then
                            Dt1 = EnlazarPrecio("PROVEEDOR", Dt.Rows(i)("IDMATERIAL"), CInt(ProGenId.Text))
                            ' Only the PRECIO field is tested for blank, while the value read is
                            ' Column, which callers set to PRECIO for this option. A blank
                            ' supplier price writes no line for that material.
                            If Dt1.Rows(0)("PRECIO").ToString <> "" Then
                                ' A blank discount is written back as 0, so the arithmetic and the
                                ' CDbl in the insert both receive a number.
                                If Dt1.Rows(0)("DESCUENTO").ToString = "" Then Dt1.Rows(0)("DESCUENTO") = 0
                                    ' Example: price 50 with discount 10 gives 50 * (100 - 10) /
                                    ' 100 = 45.
                                    Precio = Dt1.Rows(0)(Column) * ((100 - Dt1.Rows(0)("DESCUENTO")) / 100)
                                    If Precio.ToString <> "" Then
                                        ' The increment is a percentage added on top: base 45 with
                                        ' TxTincremento 20 gives 45 + 45 * 20 / 100 = 54.
                                        Precio = Precio + Precio * CDbl(TxTincremento.Text) / 100
                                    Else
                                        Precio = 0
                                    End If
                                    ' Along with the final price, the undiscounted supplier price,
                                    ' the increment percentage and the discount are stored on the
                                    ' line.
                                    InsertTarLineas_Sql(idTarifa, Dt.Rows(i)("IDMATERIAL"), Dt.Rows(i)("DESCRIPCION"), Precio, 0, -1, CInt(ProGenId.Text), OpcionRB.ToUpper, Dt1.Rows(0)(Column), CDbl(TxTincremento.Text), CDbl(Dt1.Rows(0)("DESCUENTO")))
                            End If
                        Else
                            If ComprobarRlMatProv(Dt.Rows(i)("IDMATERIAL"), CInt(ProGenId.Text)) = False Then
                                ' Without a link, the material's cost price is the base and the
                                ' discount is stored as 0. A blank cost price still writes a line,
                                ' priced 0.
                                Dt1 = EnlazarPrecio("MATERIAL", Dt.Rows(i)("IDMATERIAL"), 0)
                                If Dt1.Rows(0)("PRECIOCOSTE").ToString <> "" Then
                                    ' TxTincremento.Text is converted implicitly here, so
                                    ' non-numeric text raises an exception that ends the loop in
                                    ' the Catch below.
                                    Precio = Dt1.Rows(0)("PRECIOCOSTE") + Dt1.Rows(0)("PRECIOCOSTE") * TxTincremento.Text / 100
                                Else
                                    Precio = 0
                                End If
                                InsertTarLineas_Sql(idTarifa, Dt.Rows(i)("IDMATERIAL"), Dt.Rows(i)("DESCRIPCION"), Precio, 0, -1, CInt(ProGenId.Text), OpcionRB.ToUpper, Dt1.Rows(0)("PRECIOCOSTE"), CDbl(TxTincremento.Text), 0)
                            End If

                        End If

                    Next

                ' The sale and generic options share this code; only Column differs, and -1 is
                ' passed where the supplier branch passes the supplier id.
                Case "RBTNVENTA", "RBTNGENERICO"
                    For i = 0 To Dt.Rows.Count - 1
                        Dt1 = EnlazarPrecio("MATERIAL", CInt(Dt.Rows(i)("IDMATERIAL")), 0)
                        If Dt1.Rows(0)(Column).ToString <> "" Then
                            Precio = Dt1.Rows(0)(Column) + Dt1.Rows(0)(Column) * TxTincremento.Text / 100
                        Else
                            Precio = 0
                        End If
                        InsertTarLineas_Sql(idTarifa, Dt.Rows(i)("IDMATERIAL"), Dt.Rows(i)("DESCRIPCION"), Precio, 0, -1, -1, OpcionRB.ToUpper, Dt1.Rows(0)(Column), CDbl(TxTincremento.Text), 0)
                    Next
            End Select


        Catch Ex As Exception
            ' A failure stops at the current row; lines already inserted remain, and the caller
            ' continues because nothing is rethrown.
            MessageBox.Show(Ex.Message, "OpcionRB_Sql", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    'Esta funcion se encarga de crear las lineas de tarifa
    ' a traves de: Tipo de Material, Familia, Subfamilia y Material.
    '---------------------------------------------------------------------
    Private Sub TarifaEspecial_Atraves_de_Material(ByVal idTarifa As Integer, ByVal idTabla As Integer, ByVal NombreTarifa As String, ByVal Tabla As String)

        ' Tabla is the upper-cased Tag of the filled scope control and is spliced into the column
        ' name MatAnexo.id & Tabla, so that Tag must name an existing id column of MatAnexo.
        Dim DtMaterial As New DataTable
        Dim DtProveedor As New DataTable
        Dim DtGenerico As New DataTable

        Try

            ' The inner join keeps only materials that have a MatAnexo row.
            DtMaterial = negFicha.EjecutarSelect("SELECT      	Material.idMaterial," & _
                    " Material.Descripcion," & _
                    "    MatAnexo.PrecioVenta," & _
                    " MatAnexo.PrecioCoste" & _
                    " FROM          	Material" & _
                    "  	INNER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial" & _
                    " WHERE      	(MatAnexo.id" & Tabla & " = " & idTabla & ")")
            ' The header is inserted before any line, so every line written afterwards belongs to
            ' idTarifa; it is inserted even when the select returns no rows.
            InsertTarifa_Sql(idTarifa, NombreTarifa.ToUpper)


            ' The option picks the price column OpcionRB_Sql reads: PRECIO for supplier,
            ' PRECIOVENTA for sale, PRECIOCOSTE for generic.
            Select Case TxTopcion.Text.ToUpper
                Case "RBTNPROVEEDOR"

                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIO", TxTopcion.Text.ToUpper)

                Case "RBTNVENTA"
                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIOVENTA", TxTopcion.Text.ToUpper)

                Case "RBTNGENERICO"

                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIOCOSTE", TxTopcion.Text.ToUpper)

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TarifaEspecial_Atraves_de_Material", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub


    'Esta funcion se encarga de crear las lineas de tarifa
    ' a traves de: Almacen
    '---------------------------------------------------------------------
    Private Sub TarifaEspecial_Atraves_de_Almacen(ByVal idTarifa As Integer, ByVal idTabla As Integer, ByVal NombreTarifa As String)
        Dim DtMaterial As New DataTable

        Try
            ' MatAlmacen drives the right outer joins, so every material stocked in the warehouse
            ' is listed even with no Material or MatAnexo row, and its description and prices may
            ' then be null.
            DtMaterial = negFicha.EjecutarSelect("SELECT      	MatAlmacen.idMaterial," & _
                 " Material.Descripcion," & _
                 "  	MatAnexo.PrecioVenta," & _
                 " MatAnexo.PrecioCoste" & _
                 " FROM          	MatAnexo" & _
                 "  	RIGHT OUTER JOIN Material ON MatAnexo.idMaterial = Material.idMaterial" & _
                 "  	RIGHT OUTER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial" & _
                 " WHERE      	(MatAlmacen.idAlmacen = " & idTabla & ") ")
            ' As for material scopes, the header goes in first and regardless of how many
            ' materials were found.
            InsertTarifa_Sql(idTarifa, NombreTarifa.ToUpper)


            Select Case TxTopcion.Text.ToUpper
                Case "RBTNPROVEEDOR"

                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIO", TxTopcion.Text.ToUpper)

                Case "RBTNVENTA"
                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIOVENTA", TxTopcion.Text.ToUpper)

                Case "RBTNGENERICO"

                    OpcionRB_Sql(DtMaterial, idTarifa, "PRECIOCOSTE", TxTopcion.Text.ToUpper)

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "TarifaEspecial_Atraves_de_Almacen", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    'Esta funcion se encarga de crear las lineas de tarifa
    'a traves de Proveedor
    '----------------------------------------------------------------------------
    Private Sub TarifaEspecial_Atraves_de_Proveedor(ByVal idTarifa As Integer, ByVal idTabla As Integer, ByVal NombreTarifa As String)
        ' Unlike the other scopes, this method prices rows itself and always uses the supplier in
        ' ProvApliId, whatever TxTopcion says, while still storing the TxTopcion text on each
        ' line.
        Dim DtMaterial As New DataTable
        Dim DtMaterialPrecio As New DataTable
        Dim i As Integer
        Dim Precio As Double = 0
        Dim PrecioProv As Double = 0
        Try
            ' Rows come from RlMatPro for the chosen supplier; the right outer joins keep links
            ' whose material has no Material or MatAnexo row.
            DtMaterial = negFicha.EjecutarSelect("SELECT      	RlMatPro.idMaterial," & _
                        " Material.Descripcion," & _
                        "  	MatAnexo.PrecioVenta," & _
                        " MatAnexo.PrecioCoste" & _
                        " FROM          	MatAnexo" & _
                        "  	RIGHT OUTER JOIN Material ON MatAnexo.idMaterial = Material.idMaterial" & _
                        "  	RIGHT OUTER JOIN RlMatPro ON Material.idMaterial = RlMatPro.idMaterial" & _
                        " WHERE     (RlMatPro.idProveedor = " & idTabla & ") ")
            InsertTarifa_Sql(idTarifa, NombreTarifa.ToUpper)

            For i = 0 To DtMaterial.Rows.Count - 1
                ' With a link, the supplier price is discounted only when the discount is present
                ' and above 0; a blank price gives a base of 0 and still writes a line.
                If ComprobarRlMatProv(DtMaterial.Rows(i)("IDMATERIAL"), CInt(ProvApliId.Text)) = True Then
                    DtMaterialPrecio = EnlazarPrecio("PROVEEDOR", DtMaterial.Rows(i)("IDMATERIAL"), CInt(ProvApliId.Text))
                    If DtMaterialPrecio.Rows(0)("PRECIO").ToString <> "" Then
                        If DtMaterialPrecio.Rows(0)("DESCUENTO").ToString <> "" AndAlso CDbl(DtMaterialPrecio.Rows(0)("DESCUENTO").ToString) > 0 Then
                            PrecioProv = DtMaterialPrecio.Rows(0)("PRECIO") * ((100 - DtMaterialPrecio.Rows(0)("DESCUENTO")) / 100)
                        Else
                            PrecioProv = DtMaterialPrecio.Rows(0)("PRECIO")
                        End If
                    Else
                        PrecioProv = 0
                    End If
                    If Precio.ToString <> "" Then
                        ' Example: PrecioProv 45 and increment 10 gives 45 + 4.5 = 49.5.
                        Precio = PrecioProv + PrecioProv * TxTincremento.Text / 100
                    Else
                        Precio = 0
                    End If
                    ' Rows with a null description are skipped, which drops links whose material
                    ' is absent from Material.
                    If DtMaterial.Rows(i)("DESCRIPCION") Is DBNull.Value = False Then

                        ' The discount argument falls back to 0 when the field is blank.
                        InsertTarLineas_Sql(idTarifa, DtMaterial.Rows(i)("IDMATERIAL"), DtMaterial.Rows(i)("DESCRIPCION"), Precio, 0, -1, CInt(ProvApliId.Text), TxTopcion.Text.ToUpper, PrecioProv, CDbl(TxTincremento.Text), If(DtMaterialPrecio.Rows(0)("DESCUENTO").ToString <> "", DtMaterialPrecio.Rows(0)("DESCUENTO"), 0))
                    End If

                Else
                    If ComprobarRlMatProv(DtMaterial.Rows(i)("IDMATERIAL"), CInt(ProvApliId.Text)) = False Then
                        ' Without a link, the material's cost price is the base, and a blank cost
                        ' price gives a line priced 0.
                        DtMaterialPrecio = EnlazarPrecio("MATERIAL", DtMaterial.Rows(i)("IDMATERIAL"), 0)
                        If DtMaterialPrecio.Rows(0)("PRECIOCOSTE").ToString <> "" Then
                            Precio = DtMaterialPrecio.Rows(0)("PRECIOCOSTE") + DtMaterialPrecio.Rows(0)("PRECIOCOSTE") * TxTincremento.Text / 100
                        Else
                            Precio = 0
                        End If
                        If DtMaterial.Rows(i)("DESCRIPCION") Is DBNull.Value = False Then

                            InsertTarLineas_Sql(idTarifa, DtMaterial.Rows(i)("IDMATERIAL"), DtMaterial.Rows(i)("DESCRIPCION"), Precio, 0, -1, CInt(ProvApliId.Text), TxTopcion.Text.ToUpper, DtMaterialPrecio.Rows(0)("PRECIOCOSTE"), CDbl(TxTincremento.Text), 0)
                        End If

                    End If
                End If

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TarifaEspecial_Atraves_de_Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    'Esta Funcion es la encargada de crear las lineas de tarifa
    'especial.
    '----------------------------------------------------------
    Private Sub CrearTarifa(ByVal NombreTarifa As String)
        Dim idTarifa As Integer
        Try
            ' The value from CalcularIdMaximo for TARIFA is used directly as the id of the new
            ' tariff and passed to every insert.
            idTarifa = negFicha.CalcularIdMaximo("TARIFA")
            ' Scope fields are checked in a fixed precedence: type, family, subfamily, material,
            ' warehouse, supplier. Only the first non-empty one is used; if all are empty, nothing
            ' is created, not even the header.
            If TipMApliId.Text <> "" Then
                ' The Tag of the chosen control is passed as the column suffix used in the
                ' MatAnexo filter.
                TarifaEspecial_Atraves_de_Material(idTarifa, CInt(TipMApliId.Text), NombreTarifa.ToUpper, TipMApliId.Tag.ToUpper)
            Else
                If FamApliId.Text <> "" Then
                    TarifaEspecial_Atraves_de_Material(idTarifa, CInt(FamApliId.Text), NombreTarifa.ToUpper, FamApliId.Tag.ToUpper)
                Else
                    If SubFApliId.Text <> "" Then
                        TarifaEspecial_Atraves_de_Material(idTarifa, CInt(SubFApliId.Text), NombreTarifa.ToUpper, SubFApliId.Tag.ToUpper)
                    Else
                        If MatApliId.Text <> "" Then
                            TarifaEspecial_Atraves_de_Material(idTarifa, CInt(MatApliId.Text), NombreTarifa.ToUpper, MatApliId.Tag.ToUpper)
                        Else

                            If AlmApliId.Text <> "" Then
                                TarifaEspecial_Atraves_de_Almacen(idTarifa, CInt(AlmApliId.Text), NombreTarifa.ToUpper)
                            Else
                                If ProvApliId.Text <> "" Then
                                    TarifaEspecial_Atraves_de_Proveedor(idTarifa, CInt(ProvApliId.Text), NombreTarifa.ToUpper)
                                End If
                            End If
                        End If

                    End If
                End If
            End If

        Catch Ex As Exception
            ' Errors from choosing the scope or computing the id end up here; errors inside the
            ' scope methods are already handled there.
            MessageBox.Show(Ex.Message, "CrearTarifa", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub


End Class
