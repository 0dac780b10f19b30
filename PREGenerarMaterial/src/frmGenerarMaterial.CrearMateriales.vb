' Generates article records from the form's selections: one article, or one per selected size,
' colour or size-and-colour pair, each written to the selected sites that have an EmpSede row.
' recorrerTallasColores drives the run. For each item it takes an id from CalcularIdMaterialSedes
' and calls CrearMateriales, which may call crearCodeBar. It then calls CrearMatAnexo and the
' unit, size/colour and warehouse helpers, and finally links every new id to the typed supplier.
' Each writer reads the site's BBDDLocal flag from EmpSede and sends its SQL either through
' NegFichas or through a per-site connection built by DondeBBDD. The Seleccion column of GCSedes,
' GCTalla and GCColor carries the choices, and form-level values such as idMaterial and the price
' fields pass data between the methods.
Imports NEGGeneral.General

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One shared instance for all central-database work here: EmpSede lookups, id calculation, and
    ''' the writes for sites whose BBDDLocal flag is set.
    ''' </summary>
    Private NegFichas As New NEGFichas.General

    ''' <summary>
    ''' Builds the articles for the current selection and reports how many were created; any
    ''' exception ends the run at the point where it happened, with earlier inserts left in place.
    ''' </summary>
    Private Sub recorrerTallasColores()

        Dim nomTalla As String
        Dim nomColor As String
        Dim i As Integer = 0
        ' Keeps every generated id in creation order so the supplier step at the end can link each
        ' of them.
        Dim idsMaterial As New System.Collections.Generic.List(Of Integer)
        ' Runs before the Try, so an error raised here is not caught by this method's handler.
        crearObjetoMaterial()

        Try
            Dim Talla As Boolean = False
            Dim Color As Boolean = False
            Dim dtsTallas As New DataTable
            Dim nTalla As Integer = 0
            ' Seleccion is used directly as a Boolean, so a DBNull in that column raises and ends
            ' the run in the Catch below.
            dtsTallas = GCTalla.DataSource

            ' Only the counts matter here: they decide which of the four branches below runs.
            For indT As Integer = 0 To dtsTallas.Rows.Count - 1
                If dtsTallas.Rows(indT).Item("Seleccion") Then
                    nTalla = nTalla + 1
                End If
            Next

            If nTalla > 0 Then
                Talla = True
            Else
                Talla = False
            End If

            Dim dtsColores As New DataTable
            Dim nColor As Integer = 0
            dtsColores = GCColor.DataSource

            For indC As Integer = 0 To dtsColores.Rows.Count - 1
                If dtsColores.Rows(indC).Item("Seleccion") Then
                    nColor = nColor + 1
                End If
            Next

            If nColor > 0 Then
                Color = True
            Else
                Color = False
            End If

            ' Exactly one branch runs. No selection gives one article, sizes only give one per
            ' size, colours only give one per colour, and both give one per pair.
            If Talla = False And Color = False Then
                ' The id comes from the central database and the selected branch databases before
                ' any insert. The same id is then written to every selected branch.
                idMaterial = CalcularIdMaterialSedes()
                idsMaterial.Add(idMaterial)
                ' With text_2 "Camisa" and txtModelo "X1", the single article is named "Camisa
                ' X1".
                nomMaterial = Me.text_2.Text + " " + Me.txtModelo.Text

                CrearMateriales(idMaterial, nomMaterial)
                CrearMatAnexo(idMaterial)


                If Me.chkCompra.Checked = True Then
                    CrearRLMatUdMedidaCompra(idMaterial)
                End If

                If Me.ChkInterna.Checked = True Then
                    CrearRLMatUdMedidaInterna(idMaterial)
                End If

                If Me.ChkVenta.Checked = True Then
                    CrearRLMatUdMedidaVenta(idMaterial)
                End If

                CrearMatTalCol(idMaterial)
                CrearMatAlmacen(idMaterial)

                ' i counts loop passes. CrearMateriales and CrearMatAnexo show their own errors and
                ' pass them on, so an item whose inserts failed there ends the run uncounted.
                i = i + 1
            ElseIf Talla = True And Color = False Then
                ' idMaterial, idTipTalla and nomMaterial are not declared in this method, so each
                ' new value is also left outside it after the loop.
                For indT As Integer = 0 To dtsTallas.Rows.Count - 1
                    If dtsTallas.Rows(indT).Item("Seleccion") Then
                        idTipTalla = dtsTallas.Rows(indT).Item("idMtrTalla")
                        nomTalla = dtsTallas.Rows(indT).Item("Abreviatura").ToString
                        idMaterial = CalcularIdMaterialSedes()
                        idsMaterial.Add(idMaterial)
                        ' For size "M" the name becomes "Camisa X1 T. M".
                        nomMaterial = Me.text_2.Text + " " + Me.txtModelo.Text + " T. " + nomTalla

                        CrearMateriales(idMaterial, nomMaterial)
                        CrearMatAnexo(idMaterial)

                        If Me.chkCompra.Checked = True Then
                            CrearRLMatUdMedidaCompra(idMaterial)
                        End If

                        If Me.ChkInterna.Checked = True Then
                            CrearRLMatUdMedidaInterna(idMaterial)
                        End If

                        If Me.ChkVenta.Checked = True Then
                            CrearRLMatUdMedidaVenta(idMaterial)
                        End If

                        ' This branch passes the literal "talla" as the third argument, while the
                        ' size-and-colour branch passes the colour id there.
                        CrearMatTalCol(idMaterial, idTipTalla, "talla")
                        CrearMatAlmacen(idMaterial)
                        i = i + 1
                    End If
                Next
            ElseIf Talla = False And Color = True Then

                ' Same steps as the size branch, keyed on idTipColor and the "Color/Tono" text
                ' instead.
                For indC As Integer = 0 To dtsColores.Rows.Count - 1
                    If dtsColores.Rows(indC).Item("Seleccion") Then
                        idTipColor = dtsColores.Rows(indC).Item("idTipColor")
                        nomColor = dtsColores.Rows(indC).Item("Color/Tono").ToString
                        idMaterial = CalcularIdMaterialSedes()
                        idsMaterial.Add(idMaterial)

                        nomMaterial = Me.text_2.Text + " " + Me.txtModelo.Text + " " + nomColor

                        CrearMateriales(idMaterial, nomMaterial)
                        CrearMatAnexo(idMaterial)

                        If Me.chkCompra.Checked = True Then
                            CrearRLMatUdMedidaCompra(idMaterial)
                        End If

                        If Me.ChkInterna.Checked = True Then
                            CrearRLMatUdMedidaInterna(idMaterial)
                        End If

                        If Me.ChkVenta.Checked = True Then
                            CrearRLMatUdMedidaVenta(idMaterial)
                        End If

                        CrearMatTalCol(idMaterial, idTipColor)
                        CrearMatAlmacen(idMaterial)
                        i = i + 1
                    End If
                Next
            ElseIf Talla = True And Color = True Then

                ' Sizes form the outer loop, so 2 sizes and 3 colours give 6 articles, all colours
                ' of the first size before any of the second.
                For indT As Integer = 0 To dtsTallas.Rows.Count - 1
                    If dtsTallas.Rows(indT).Item("Seleccion") Then
                        idTipTalla = dtsTallas.Rows(indT).Item("idMtrTalla")
                        nomTalla = dtsTallas.Rows(indT).Item("Abreviatura").ToString

                        For indC As Integer = 0 To dtsColores.Rows.Count - 1
                            If dtsColores.Rows(indC).Item("Seleccion") Then
                                idTipColor = dtsColores.Rows(indC).Item("idTipColor")
                                nomColor = dtsColores.Rows(indC).Item("Color/Tono").ToString

                                idMaterial = CalcularIdMaterialSedes()
                                idsMaterial.Add(idMaterial)
                                ' For colour "Azul" and size "M" the name becomes "Camisa X1 Azul
                                ' T. M".
                                nomMaterial = Me.text_2.Text + " " + Me.txtModelo.Text + " " + nomColor + " " + "T. " + nomTalla

                                CrearMateriales(idMaterial, nomMaterial)
                                CrearMatAnexo(idMaterial)

                                If Me.chkCompra.Checked = True Then
                                    CrearRLMatUdMedidaCompra(idMaterial)
                                End If

                                If Me.ChkInterna.Checked = True Then
                                    CrearRLMatUdMedidaInterna(idMaterial)
                                End If

                                If Me.ChkVenta.Checked = True Then
                                    CrearRLMatUdMedidaVenta(idMaterial)
                                End If


                                CrearMatTalCol(idMaterial, idTipTalla, idTipColor)
                                CrearMatAlmacen(idMaterial)
                                i = i + 1
                            End If
                        Next


                    End If
                Next


            End If

            ' An empty supplier box skips the linking step, and the count message is still shown.
            If TxtProveedor_0.Text = "" Then

            Else
                Dim NGRemoto As NEGFichas.Remoto
                Dim dtsBBDD As DataTable
                Dim idsedeprovee As Integer
                Dim idsedeprove As Integer

                Dim strSQL As String

                dtsBBDD = New DataTable

                ' The supplier is the one found in the local database, so the link goes to the local site
                ' (the first EmpSede row with BBDDLocal).
                idsedeprove = NegFichas.EjecutarSelect("SELECT idEmpSede FROM EmpSede WHERE BBDDLocal = 1 ORDER BY idEmpSede", tipoAcceso.Remoto).Rows(0).Item(0)
                NGRemoto = DondeBBDD(idsedeprove)
                ' This re-reads the flag of the site just chosen by BBDDLocal = 1, so inside the
                ' loop the NegFichas branches are the ones taken.
                dtsBBDD = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsedeprove, tipoAcceso.Remoto)

                For Each idMat As Integer In idsMaterial
                    If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                        ' A new RlMatPro id is requested for each article, immediately before that
                        ' article's insert.
                        idsedeprovee = NegFichas.CalcularIdMaximo("RlMatPro", tipoAcceso.Remoto)
                    ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                        idsedeprovee = NGRemoto.CalcularIdMaximo("RlMatPro", tipoAcceso.Remoto)
                    End If

                    ' Each item generated in the loops above is linked to the supplier. A
                    ' non-numeric supplier makes CInt raise an error. The outer Catch shows it,
                    ' and the count message is not shown.
                    strSQL = "INSERT INTO RlMatPro (idRlMatPro, idMaterial, idProveedor) " & _
                             "VALUES(" & idsedeprovee & ", " & idMat & ", " _
                             & CInt(TxtProveedor_0.Text) & ") "

                    If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                        NegFichas.EjecutarSQL(strSQL, tipoAcceso.Remoto)
                    ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                        NGRemoto.EjecutarSQL(strSQL, tipoAcceso.Remoto)

                    End If
                Next
            End If


            ' Reached only when no step above raised, so the count equals the number of articles
            ' for the selection.
            MessageBox.Show("Se han creado " & i & " artículos", "Crear artículos", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Errors from CrearMateriales and CrearMatAnexo have already been shown under their
            ' own titles, so the user sees them twice.
            MessageBox.Show(ex.Message, "recorrerTallasColores", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts the Material row with the given id into each selected site, then sets its barcode if
    ''' requested.
    ''' </summary>
    Private Sub CrearMateriales(ByVal idMaterial As Integer, ByVal nomMaterial As String)
        Try

            Dim DTSSedes As New DataTable
            ' Tracks site ids already written for this article. If the grid lists site 3 twice,
            ' the second row is skipped.
            DTSSedes.Columns.Add("Sede", GetType(System.String))

            Dim dTSSedes1 As New DataTable
            Dim NGRemoto As NEGFichas.Remoto
            Dim NGRemoto1 As NEGFichas.Remoto


            Dim strSql As String

            Dim dtsBBDD As DataTable

            Dim idsede As Integer


            Dim escribir As Boolean

            dTSSedes1 = GCSedes.DataSource

            For inds As Integer = 0 To dTSSedes1.Rows.Count - 1
                If dTSSedes1.Rows(inds).Item("Seleccion") Then
                    idsede = dTSSedes1.Rows(inds).Item("idSede")

                    dtsBBDD = New DataTable
                    ' A selected site with no EmpSede row is skipped without any message.
                    dtsBBDD = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede, tipoAcceso.Remoto)

                    If dtsBBDD.Rows.Count > 0 Then

                        ' Both branches build the same INSERT. The Else branch writes the first
                        ' site, when the tracking table is still empty.
                        If DTSSedes.Rows.Count > 0 Then
                            escribir = False
                            For indR As Integer = 0 To DTSSedes.Rows.Count - 1
                                If idsede = CInt(DTSSedes.Rows(indR).Item("Sede")) Then escribir = True
                            Next

                            If escribir = True Then
                                'No hace nada pq ya está metido en el DTS
                            ElseIf escribir = False Then
                                DTSSedes.Rows.Add(idsede)
                                ' Values are positional with no column list, so their order must
                                ' match Material's columns. They are: the id, the name with quotes
                                ' doubled (O'Neil becomes O''Neil), empty text, today's date as
                                ' dd/MM/yyyy text, 1, the numeric CheckState of text_5 to text_9
                                ' (0, 1 or 2), and empty text.
                                strSql = "INSERT INTO MATERIAL VALUES(  " & idMaterial & " , '" & Replace(nomMaterial, "'", "''") & "',  '','" & Date.Today.ToString("dd/MM/yyyy") & "',1 ,  " & text_5.CheckState & ", " & text_6.CheckState & " , " & text_7.CheckState & ", " & text_8.CheckState & ",  " & text_9.CheckState & " , '')"
                                ' Local sites are written through NegFichas; the others get a
                                ' fresh connection from DondeBBDD.
                                If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                                    NegFichas.EjecutarSQL(strSql, tipoAcceso.Remoto)
                                ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                                    NGRemoto = DondeBBDD(idsede)
                                    NGRemoto.EjecutarSQL(strSql, tipoAcceso.Remoto)
                                End If

                            End If
                        Else
                            DTSSedes.Rows.Add(idsede)
                            strSql = "INSERT INTO MATERIAL VALUES(  " & idMaterial & " , '" & Replace(nomMaterial, "'", "''") & "',  '','" & Date.Today.ToString("dd/MM/yyyy") & "',1 ,  " & text_5.CheckState & ", " & text_6.CheckState & " , " & text_7.CheckState & ", " & text_8.CheckState & ",  " & text_9.CheckState & " , '')"
                            If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                                NegFichas.EjecutarSQL(strSql, tipoAcceso.Remoto)
                            ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                                NGRemoto1 = DondeBBDD(idsede)
                                NGRemoto1.EjecutarSQL(strSql, tipoAcceso.Remoto)
                            End If
                        End If

                    End If
                End If
            Next

            ' Runs after all inserts, so the UPDATEs in crearCodeBar find the new row at each
            ' site.
            If chkmatanexo_23.CheckState = CheckState.Checked Then
                crearCodeBar(idMaterial)
            End If


        Catch ex As Exception
            ' The error is shown and then rethrown, so recorrerTallasColores stops creating
            ' further articles.
            MessageBox.Show(ex.Message, "CrearMateriales", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds a 13-digit code from the prefix "84", six digits taken from EmpAnexo.ean, a
    ''' four-digit running number and a check digit, then writes it to the article at every selected
    ''' site.
    ''' </summary>
    Private Sub crearCodeBar(ByVal idMaterial As Integer)
        Dim codbarMaterial As String
        Dim dtsultimocod As New DataTable
        Dim dtsultimocodcorr As New DataTable

        Dim FstrE, DC, Zona123 As String

        Dim dtsEmpresa As DataTable
        Dim idsede As Integer
        Dim dtsBBDD As DataTable
        Dim strSQL As String

        Dim NGRemoto As NEGFichas.Remoto

        Try

            ' The number is stored as the text "84", which is the same prefix the query below
            ' filters on.
            FstrE = 84

            ' Only the first EmpAnexo row is used. No row or a null ean gives "000000".
            dtsultimocod = NegFichas.EjecutarSelect("select RIGHT(ean,6) from EmpAnexo", tipoAcceso.Remoto)

            If dtsultimocod.Rows.Count > 0 Then
                If IsDBNull(dtsultimocod.Rows(0).Item(0)) Then
                    Zona123 = "000000"
                Else
                    Zona123 = dtsultimocod.Rows(0).Item(0)
                End If
            Else
                Zona123 = "000000"
            End If
            ' This takes the four digits just before each code's final check digit. Because they
            ' are fixed-width digit text, descending order puts the highest running number first,
            ' and the literal code shown is left out.
            strSQL = "SELECT LEFT(RIGHT(CodigoBarra, 5), 4) FROM Material WHERE (CodigoBarra LIKE N'84%') AND CodigoBarra<>'84112213121' ORDER BY LEFT(RIGHT(CodigoBarra, 5), 4) DESC"
            dtsultimocodcorr = NegFichas.EjecutarSelect(strSQL, tipoAcceso.Remoto)
            ' A selected branch on its own server keeps its codes there, so the highest of those
            ' counts as well.
            Dim dtsSedes As DataTable = GCSedes.DataSource
            For inds As Integer = 0 To dtsSedes.Rows.Count - 1
                If dtsSedes.Rows(inds).Item("Seleccion") Then
                    idsede = dtsSedes.Rows(inds).Item("idSede")
                    dtsBBDD = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede, tipoAcceso.Remoto)
                    ' Only sites with their own server are queried here, since the codes of local
                    ' sites are in the central result already.
                    If dtsBBDD.Rows.Count > 0 AndAlso Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                        NGRemoto = DondeBBDD(idsede)
                        Dim dtsSede As DataTable = NGRemoto.EjecutarSelect(strSQL, tipoAcceso.Remoto)
                        ' A site's top value replaces the current one when it is higher or when
                        ' the central query found no codes.
                        If dtsSede.Rows.Count > 0 AndAlso (dtsultimocodcorr.Rows.Count < 1 OrElse CInt(dtsSede.Rows(0).Item(0)) > CInt(dtsultimocodcorr.Rows(0).Item(0))) Then dtsultimocodcorr = dtsSede
                    End If
                End If
            Next

            Dim ultcorr As Integer
            Dim FstrE1, FstrZ1 As String

            ' With no existing codes, numbering starts at "0001".
            If dtsultimocodcorr.Rows.Count < 1 Then
                FstrE1 = "0001"
            Else
                Dim nuevocorr As String
                ultcorr = dtsultimocodcorr.Rows(0).Item(0)
                ' If the top value is "0041", this gives 41 + 1 = 42, which is padded below to
                ' "0042".
                nuevocorr = ultcorr + 1
                If Len(nuevocorr) = 1 Then
                    FstrE1 = "000" & nuevocorr
                ElseIf Len(nuevocorr) = 2 Then
                    FstrE1 = "00" & nuevocorr
                ElseIf Len(nuevocorr) = 3 Then
                    FstrE1 = "0" & nuevocorr
                Else
                    FstrE1 = nuevocorr
                End If
            End If
            ' 2 + 6 + 4 = 12 digits. With Zona123 "000000" and "0001", for example, the result is
            ' "840000000001".
            codbarMaterial = FstrE & Zona123 & FstrE1

            ' Generar_DC returns "" on failure, which leaves a 12-digit code.
            DC = Generar_DC(codbarMaterial)

            FstrZ1 = codbarMaterial & DC

            dtsEmpresa = New DataTable
            dtsEmpresa = GCSedes.DataSource

            For inds As Integer = 0 To dtsEmpresa.Rows.Count - 1
                If dtsEmpresa.Rows(inds).Item("Seleccion") Then
                    idsede = dtsEmpresa.Rows(inds).Item("idSede")
                    dtsBBDD = New DataTable
                    dtsBBDD = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede, tipoAcceso.Remoto)
                    If dtsBBDD.Rows.Count > 0 Then
                        ' The code is written as an unquoted numeric literal.
                        strSQL = "UPDATE Material set CodigoBarra=" & FstrZ1 & " WHERE idMaterial=" & idMaterial
                        If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(strSQL, tipoAcceso.Remoto)
                        ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                            NGRemoto = DondeBBDD(idsede)
                            NGRemoto.EjecutarSQL(strSQL, tipoAcceso.Remoto)
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' The error is shown but not rethrown, so the article run continues. Sites updated
            ' before the failure keep the new code.
            MessageBox.Show(ex.Message, "BtnGenerarCodeBar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Opens a connection to a site's own server from its EmpSede IP, BBDDDatos and BBDDSeguridad
    ''' values. Rows(0) raises when the site has no row. With no declared return type it returns
    ''' Object, which callers assign to NEGFichas.Remoto.
    ''' </summary>
    Private Function DondeBBDD(ByVal idsede As Integer)
        Dim dtsremoto As DataTable
        dtsremoto = NGSql.EjecutarSelect("SELECT IP, BBDDDatos, BBDDSeguridad FROM EmpSede WHERE idEmpSede=" & idsede, NEGGeneralAdvGrid.Grid.tipoAcceso.Remoto)

        Dim ip As String
        Dim bbddDat As String
        Dim bbddSeg As String

        ip = dtsremoto.Rows(0).Item(0)
        bbddDat = dtsremoto.Rows(0).Item(1)
        bbddSeg = dtsremoto.Rows(0).Item(2)
        ' NGRemoto is not declared in this function, so each call also replaces whatever NGRemoto
        ' held outside it.
        NGRemoto = New NEGFichas.Remoto(ip, bbddDat, bbddSeg)

        Return NGRemoto
    End Function

    ' Next Material id that is free in the central database and in every selected branch server.
    Private Function CalcularIdMaterialSedes() As Integer
        Dim dtsSedes As DataTable = GCSedes.DataSource
        ' The central value is the starting point. Local sites add nothing because their data is
        ' central.
        Dim idNuevo As Integer = NegFichas.CalcularIdMaximo("Material", tipoAcceso.Remoto)
        For inds As Integer = 0 To dtsSedes.Rows.Count - 1
            If dtsSedes.Rows(inds).Item("Seleccion") Then
                Dim idsede As Integer = dtsSedes.Rows(inds).Item("idSede")
                Dim dtsBBDD As DataTable = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede, tipoAcceso.Remoto)
                If dtsBBDD.Rows.Count > 0 AndAlso Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                    Dim NGSede As NEGFichas.Remoto = DondeBBDD(idsede)
                    ' Central 120, site A 118 and site B 125 give 125, so the same id can be used
                    ' at every site.
                    idNuevo = Math.Max(idNuevo, CInt(NGSede.CalcularIdMaximo("Material", tipoAcceso.Remoto)))
                End If
            End If
        Next
        Return idNuevo
    End Function

    ''' <summary>
    ''' Computes the EAN-13 check digit of the first 12 characters: odd positions weigh 1 and even
    ''' positions weigh 3.
    ''' </summary>
    Function Generar_DC(ByVal Zona123 As String)
        Dim K As Integer
        Dim STRX As String
        Dim PP As Integer
        Dim SUMTOT As Integer

        Try
            SUMTOT = 0

            ' For "840000000001", odd positions sum to 8 and even positions to (4 + 1) × 3 = 15, a
            ' total of 23. The last digit is 3, so the check digit is 10 − 3 = 7.
            For K = 1 To 12
                STRX = GetChar(Zona123, K)
                If (K - 1) Mod 2 = 0 Then
                    PP = STRX
                Else
                    PP = CInt(STRX) * 3
                End If
                SUMTOT = SUMTOT + PP
            Next K
            Dim SDC As String
            ' The last digit of the sum is compared as a number, so a sum of 30 gives 0 instead of
            ' 10.
            If Strings.Right(SUMTOT, 1) = 0 Then
                SDC = 0
            Else
                SDC = 10 - Strings.Right(SUMTOT, 1)
            End If
            Generar_DC = SDC

            Return Generar_DC
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Generar_DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Generar_DC = ""
            Return Generar_DC
        End Try
    End Function

    ''' <summary>
    ''' Inserts one MatAnexo row for the article at each selected site. An error is rethrown so the
    ''' caller stops.
    ''' </summary>
    Private Sub CrearMatAnexo(ByVal idMaterial As Integer)
        Dim dTSSedes As New DataTable
        Dim NGRemoto As NEGFichas.Remoto
        Dim strSql As String
        Try
            dTSSedes = GCSedes.DataSource
            For inds As Integer = 0 To dTSSedes.Rows.Count - 1
                If dTSSedes.Rows(inds).Item("Seleccion") Then
                    Dim idsede As Integer = dTSSedes.Rows(inds).Item("idSede")
                    Dim dtsBBDD As New DataTable

                    ' A connection is built for every selected site before the flag check, so a
                    ' site with no EmpSede row raises here and is not skipped as it is in
                    ' CrearMateriales.
                    NGRemoto = DondeBBDD(idsede)

                    dtsBBDD = NegFichas.EjecutarSelect("SELECT BBDDLocal FROM EmpSede WHERE idempsede=" & idsede, tipoAcceso.Remoto)

                    If dtsBBDD.Rows.Count > 0 Then

                        If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                            ' The MatAnexo id is computed for each site separately, so one article
                            ' can have different idMatAnexo values at different sites, unlike its
                            ' idMaterial.
                            idMatAnexo = NegFichas.CalcularIdMaximo("MatAnexo", tipoAcceso.Remoto)
                        ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                            idMatAnexo = NGRemoto.CalcularIdMaximo("MatAnexo", tipoAcceso.Remoto)
                        End If


                        ' Type, family, subfamily, VAT and prices come from form-level values,
                        ' with prices formatted by FormatoSql. Stock and both weights start at 0,
                        ' and idProveedor is set to -1.
                        strSql = "INSERT INTO MatAnexo (  idMatAnexo, idMaterial,  idMtrTipo," & _
                                "idMtrFamilia,  StockActual,PrecioVenta,  idTipIva," & _
                                "idSubFamilia,  PrecioVentaIva,PrecioCoste,  PesoBruto," & _
                                "PesoNeto, idProveedor)  VALUES(  " & idMatAnexo & "," & idMaterial & ",  " & idMtrTipo & ", " & idMtrFamilia & _
                                ",  0, " & NegFichas.FormatoSql(PVPVenta) & ",  " & idTipIva & ", " & _
                                idSubFamilia & ",  " & NegFichas.FormatoSql(PVPVentaIVA) & ", " & NegFichas.FormatoSql(PVPCoste) & ",  0,0,  -1 )"
                        If dtsBBDD.Rows(0).Item("BBDDLocal") Then
                            NegFichas.EjecutarSQL(strSql, tipoAcceso.Remoto)
                        ElseIf Not CBool(dtsBBDD.Rows(0).Item("BBDDLocal")) Then
                            NGRemoto = DondeBBDD(idsede)
                            NGRemoto.EjecutarSQL(strSql, tipoAcceso.Remoto)
                        End If

                    End If
                End If
            Next
        Catch ex As Exception
            ' The error is shown here, rethrown, and shown again by recorrerTallasColores.
            MessageBox.Show(ex.Message, "CrearMatAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub

End Class
