' Creates rows for a generated material in each site ticked in the GCSedes grid. MatTalCol rows
' tie the material to size, color, composition, fabric, model and size group. RLMatUdMedida rows
' mark its purchase or internal unit of measure. For every selected site the methods read the
' site's BBDDLocal flag from EmpSede through NegFichas, compute an id from the target database,
' and run the INSERT through NegFichas or through the NEGFichas.Remoto that DondeBBDD returns for
' that site. The MatTalCol overloads store their computed id in the shared idMatTalCol field.
Imports NEGFichas.General
Imports NEGGeneral.General
Imports System.Data.SqlClient

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form


#Region "Mat Tal Col"

    ''' <summary>
    ''' Writes one MatTalCol row with both a size and a color per selected site. The id is
    ''' recomputed inside the loop against the database that will receive the row, so two sites can
    ''' give the same material different idMatTalCol values. After the loop the idMatTalCol field
    ''' holds the value from the last site that was processed.
    ''' </summary>
    Private Sub CrearMatTalCol(ByVal idMaterial As Integer, ByVal idTalla As Integer, ByVal idColor As Integer)
        ' Any exception ends the whole loop and is only shown in a message box, so sites after the
        ' failing one get no row while rows already inserted for earlier sites stay in place.
        Try
            Dim Sedes As New DataTable
            ' The grid's DataSource is used directly as a DataTable, so it must be bound to a
            ' DataTable with Seleccion and idSede columns, or the cast and the Item lookups fail.
            Sedes = GCSedes.DataSource
            For i As Integer = 0 To Sedes.Rows.Count - 1
                ' Only rows whose Seleccion value is true are processed; unticked sites are
                ' skipped without any database access.
                If Sedes.Rows(i).Item("Seleccion") Then
                    Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                    Dim _dtSede As New DataTable
                    ' The remote accessor is obtained before the site is known to be local, so
                    ' DondeBBDD runs even for sites whose row is later written through NegFichas.
                    Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                    ' The BBDDLocal flag is always read through NegFichas, whatever database the
                    ' site finally uses.
                    _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                    ' If EmpSede has no row for this idSede, the site is skipped silently with no
                    ' id computed and no insert.
                    If _dtSede.Rows.Count > 0 Then
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            ' For a local site the id comes from the MatTalCol table reached
                            ' through NegFichas. The value is assigned to the class field, not to
                            ' a local variable.
                            idMatTalCol = NegFichas.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                ' The Else branch repeats the test as Not CBool, so the remote
                                ' path runs only when BBDDLocal converts to False.
                                idMatTalCol = NegRemoto.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                            End If
                        End If
                        ' Composition and fabric go in quoted from the first column of the
                        ' selected combo items. The size group goes in unquoted, so its first
                        ' column must be numeric. Orden is written as an empty string. With
                        ' idMatTalCol 57, material 120, size 4 and color 9, the VALUES list begins
                        ' " 57, 120, 4, 9,".
                        Dim _SQL As String = "INSERT INTO MatTalCol (  " & _
                                "idMatTalCol, " & _
                                " idMaterial, " & _
                                " idMtrTalla, idTipColor, " & _
                                " idTipComposicion, idTipTejido, " & _
                                " Modelo, Orden, idMtrGrupoTalla" & _
                                " )  VALUES( " & _
                                " " & idMatTalCol & "," & _
                                " " & idMaterial & "," & _
                                " " & idTalla & "," & _
                                " " & idColor & "," & _
                                " '" & cmbComposicion.SelectedItem(0) & "', " & _
                                " '" & cmbTejido.SelectedItem(0) & "', " & _
                                " '" & Replace(txtModelo.Text, "'", "''") & "', " & _
                                "''," & _
                                " " & cmbgrupotalla.SelectedItem(0) & "" & _
                                ")"

                        ' The statement is sent to the same database the id was computed from,
                        ' keeping idMatTalCol consistent with the table that receives it.
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMatTalCol", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a MatTalCol row per selected site with the given size and a color of 0. The
    ''' Comentario parameter gives this overload a signature separate from the size-and-color one;
    ''' it does not appear in the SQL.
    ''' </summary>
    Private Sub CrearMatTalCol(ByVal idMaterial As Integer, ByVal idTalla As Integer, ByVal Comentario As String)
        Try
            Dim Sedes As New DataTable
            Sedes = GCSedes.DataSource
            For i As Integer = 0 To Sedes.Rows.Count - 1
                If Sedes.Rows(i).Item("Seleccion") Then
                    Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                    Dim _dtSede As New DataTable
                    Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                    ' As in the other overloads, the local/remote decision comes from EmpSede
                    ' through NegFichas.
                    _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                    If _dtSede.Rows.Count > 0 Then
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            ' The id is recomputed for each site, so the field's value depends on
                            ' which site was processed last.
                            idMatTalCol = NegFichas.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                idMatTalCol = NegRemoto.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                            End If
                        End If
                        ' This statement matches the size-and-color overload except for the color:
                        ' a literal 0 goes into idTipColor.
                        Dim _SQL As String = "INSERT INTO MatTalCol (  " & _
                                "idMatTalCol, " & _
                                " idMaterial, " & _
                                " idMtrTalla, idTipColor, " & _
                                " idTipComposicion, idTipTejido, " & _
                                " Modelo, Orden, idMtrGrupoTalla" & _
                                " )  VALUES( " & _
                                " " & idMatTalCol & "," & _
                                " " & idMaterial & "," & _
                                " " & idTalla & "," & _
                                " 0," & _
                                " '" & cmbComposicion.SelectedItem(0) & "', " & _
                                " '" & cmbTejido.SelectedItem(0) & "', " & _
                                " '" & Replace(txtModelo.Text, "'", "''") & "', " & _
                                "''," & _
                                " " & cmbgrupotalla.SelectedItem(0) & "" & _
                                ")"

                        ' The target database is chosen again from the same flag, so the insert
                        ' goes where the id was computed.
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            ' The same caption as the other overloads is used, so the message box doesn't tell a
            ' maintainer which overload failed.
            MessageBox.Show(ex.Message, "CrearMatTalCol", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Writes a MatTalCol row per selected site with a color but no size. The idMtrTalla column is
    ''' left out of the column list, so the database default or NULL applies to it.
    ''' </summary>
    Private Sub CrearMatTalCol(ByVal idMaterial As Integer, ByVal idColor As Integer)
        Try
            Dim Sedes As New DataTable
            Sedes = GCSedes.DataSource
            For i As Integer = 0 To Sedes.Rows.Count - 1
                If Sedes.Rows(i).Item("Seleccion") Then
                    Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                    Dim _dtSede As New DataTable
                    Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                    _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                    If _dtSede.Rows.Count > 0 Then
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            ' The id for a local site is taken from the table reached through
                            ' NegFichas.
                            idMatTalCol = NegFichas.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                idMatTalCol = NegRemoto.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                            End If
                        End If

                        ' The column list has one entry fewer than the size overloads, and the
                        ' values line up with it: id, material, color, composition, fabric, model,
                        ' empty Orden, size group.
                        Dim _SQL As String = "INSERT INTO MatTalCol (  " & _
                                "idMatTalCol, " & _
                                " idMaterial, " & _
                                " idTipColor, " & _
                                " idTipComposicion, idTipTejido, " & _
                                " Modelo, Orden, idMtrGrupoTalla" & _
                                " )  VALUES( " & _
                                " " & idMatTalCol & "," & _
                                " " & idMaterial & "," & _
                                " " & idColor & "," & _
                                " '" & cmbComposicion.SelectedItem(0) & "', " & _
                                " '" & cmbTejido.SelectedItem(0) & "', " & _
                                " '" & Replace(txtModelo.Text, "'", "''") & "', " & _
                                "''," & _
                                " " & cmbgrupotalla.SelectedItem(0) & "" & _
                                ")"
                        ' The insert goes to the same database that supplied the id.
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMatTalCol", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Writes a MatTalCol row per selected site for a material with neither size nor color:
    ''' idMtrTalla is left out and idTipColor is set to 0.
    ''' </summary>
    Private Sub CrearMatTalCol(ByVal idMaterial As Integer)
        Try
            Dim Sedes As New DataTable
            Sedes = GCSedes.DataSource
            For i As Integer = 0 To Sedes.Rows.Count - 1
                If Sedes.Rows(i).Item("Seleccion") Then
                    Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                    Dim _dtSede As New DataTable
                    Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                    _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                    If _dtSede.Rows.Count > 0 Then
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            ' This overload computes the id in the same per-site way as the others
                            ' and stores it in the shared field.
                            idMatTalCol = NegFichas.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                idMatTalCol = NegRemoto.CalcularIdMaximo("MatTalCol", tipoAcceso.Reader)
                            End If
                        End If
                        ' With id 57 and material 120, the VALUES list begins " 57, 120, 0,"
                        ' before the quoted composition and fabric.
                        Dim _SQL As String = "INSERT INTO MatTalCol (  " & _
                                "idMatTalCol, " & _
                                " idMaterial, " & _
                                " idTipColor, " & _
                                " idTipComposicion, idTipTejido, " & _
                                " Modelo, Orden, idMtrGrupoTalla" & _
                                " )  VALUES( " & _
                                " " & idMatTalCol & "," & _
                                " " & idMaterial & "," & _
                                " 0," & _
                                " '" & cmbComposicion.SelectedItem(0) & "', " & _
                                " '" & cmbTejido.SelectedItem(0) & "', " & _
                                " '" & Replace(txtModelo.Text, "'", "''") & "', " & _
                                "''," & _
                                " " & cmbgrupotalla.SelectedItem(0) & "" & _
                                ")"
                        ' Local sites run the statement through NegFichas and remote sites through
                        ' the site's Remoto instance.
                        If _dtSede.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                        Else
                            If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearMatTalCol", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

#Region "Material Medidas"
    ''' <summary>
    ''' Records the purchase unit of the material in each selected site: Compra = 1, Interna = 0,
    ''' Venta = 0. There is no Try block, so a database or cast error propagates to the caller and
    ''' stops the remaining sites.
    ''' </summary>
    Private Sub CrearRLMatUdMedidaCompra(ByVal idMaterial As Integer)
        Dim Sedes As New DataTable
        Sedes = GCSedes.DataSource
        For i As Integer = 0 To Sedes.Rows.Count - 1
            If Sedes.Rows(i).Item("Seleccion") Then
                Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                Dim _dtSede As New DataTable
                Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                ' The flag lookup mirrors the MatTalCol methods; a site missing from EmpSede is
                ' skipped.
                _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                If _dtSede.Rows.Count > 0 Then
                    ' The id is declared inside the loop, so it starts at 0 for every site.
                    Dim idRLMatUdMedida As Int32
                    If _dtSede.Rows(0).Item("BBDDLocal") Then
                        ' Local sites skip the existence check on the table and compute the id
                        ' directly.
                        idRLMatUdMedida = NegFichas.CalcularIdMaximo("RLMatUdMedida", tipoAcceso.Reader)
                    Else
                        If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                            Dim cSQL As String
                            Dim dtComprobar As New DataTable
                            ' For a remote site, sysobjects is queried for a table named
                            ' RLMatUdMedida before any id is computed. If the table is absent,
                            ' idRLMatUdMedida stays 0.
                            cSQL = "SELECT * FROM sysobjects WHERE name='RLMatUdMedida'"
                            dtComprobar = NegRemoto.EjecutarSelect(cSQL, tipoAcceso.Reader)

                            If dtComprobar.Rows.Count > 0 Then
                                idRLMatUdMedida = NegRemoto.CalcularIdMaximo("RLMatUdMedida", tipoAcceso.Reader)
                            End If
                        End If

                    End If
                    ' The unit id is the first column of cmbUdCompra's selected item and is
                    ' written unquoted. With id 57, material 120 and unit 3, the values are
                    ' "57,120, 3,1, 0, 0".
                    Dim _SQL As String = "INSERT INTO RLMatUdMedida (  " & _
                            "idRLMatUdMedida, " & _
                            "idMaterial, " & _
                            " idTipUnidadMedida, Compra, " & _
                            " Interna, Venta" & _
                            ")  VALUES( " & _
                            " " & idRLMatUdMedida & "," & _
                            idMaterial & "," & _
                            "  " & cmbUdCompra.SelectedItem(0) & ",1," & _
                            "  0, 0" & _
                            ")"

                    ' A local site gets the insert without any check on the table.
                    If _dtSede.Rows(0).Item("BBDDLocal") Then
                        NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                    Else
                        If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then

                            Dim cSQL As String
                            Dim dtComprobar As New DataTable
                            ' The remote existence check runs a second time here, so the insert is
                            ' sent only when the table was found. Without this check, a missing
                            ' table would raise an unhandled exception out of this method.
                            cSQL = "SELECT * FROM sysobjects WHERE name='RLMatUdMedida'"
                            dtComprobar = NegRemoto.EjecutarSelect(cSQL, tipoAcceso.Reader)

                            If dtComprobar.Rows.Count > 0 Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If

                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Records the internal unit of the material in each selected site: Compra = 0, Interna = 1,
    ''' Venta = 0. Like the purchase version, it has no exception handling of its own.
    ''' </summary>
    Private Sub CrearRLMatUdMedidaInterna(ByVal idMaterial As Integer)
        Dim Sedes As New DataTable
        Sedes = GCSedes.DataSource
        For i As Integer = 0 To Sedes.Rows.Count - 1
            If Sedes.Rows(i).Item("Seleccion") Then
                Dim _idsede As Integer = Sedes.Rows(i).Item("idSede")
                Dim _dtSede As New DataTable
                Dim NegRemoto As NEGFichas.Remoto = DondeBBDD(_idsede)
                ' Site rows without a matching EmpSede entry produce no row here either.
                _dtSede = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & _idsede, tipoAcceso.Reader)
                If _dtSede.Rows.Count > 0 Then
                    ' Reset to 0 on each pass, so a remote site without the table never inherits
                    ' an id from an earlier site.
                    Dim idRLMatUdMedida As Int32
                    If _dtSede.Rows(0).Item("BBDDLocal") Then
                        idRLMatUdMedida = NegFichas.CalcularIdMaximo("RLMatUdMedida", tipoAcceso.Reader)
                    Else
                        If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then
                            Dim cSQL As String
                            Dim dtComprobar As New DataTable
                            ' A remote site that lacks the RLMatUdMedida table is detected through
                            ' sysobjects and later skipped.
                            cSQL = "SELECT * FROM sysobjects WHERE name='RLMatUdMedida'"
                            dtComprobar = NegRemoto.EjecutarSelect(cSQL, tipoAcceso.Reader)

                            If dtComprobar.Rows.Count > 0 Then
                                idRLMatUdMedida = NegRemoto.CalcularIdMaximo("RLMatUdMedida", tipoAcceso.Reader)
                            End If
                        End If

                    End If
                    ' The same statement as the purchase version, except that the unit comes from
                    ' cmbUdInterna and the flags are swapped. Unit 5 for material 120 with id 58
                    ' gives "58,120, 5,0, 1, 0".
                    Dim _SQL As String = "INSERT INTO RLMatUdMedida (  " & _
                            "idRLMatUdMedida, " & _
                            "idMaterial, " & _
                            " idTipUnidadMedida, Compra, " & _
                            " Interna, Venta" & _
                            ")  VALUES( " & _
                            " " & idRLMatUdMedida & "," & _
                            idMaterial & "," & _
                            "  " & cmbUdInterna.SelectedItem(0) & ",0," & _
                            "  1, 0" & _
                            ")"

                    ' Local sites write through NegFichas.
                    If _dtSede.Rows(0).Item("BBDDLocal") Then
                        NegFichas.EjecutarSQL(_SQL, tipoAcceso.Reader)
                    Else
                        If Not CBool(_dtSede.Rows(0).Item("BBDDLocal")) Then

                            Dim cSQL As String
                            Dim dtComprobar As New DataTable
                            ' The table check is repeated before the remote insert, matching the
                            ' check that guarded the id calculation.
                            cSQL = "SELECT * FROM sysobjects WHERE name='RLMatUdMedida'"
                            dtComprobar = NegRemoto.EjecutarSelect(cSQL, tipoAcceso.Reader)

                            If dtComprobar.Rows.Count > 0 Then
                                NegRemoto.EjecutarSQL(_SQL, tipoAcceso.Reader)
                            End If
                        End If

                    End If

                End If
            End If
        Next
    End Sub
#End Region

End Class
