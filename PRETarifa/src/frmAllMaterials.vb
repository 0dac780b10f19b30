''' <summary>
''' Adds materials as new lines of one tariff. The constructor gets the tariff id, a mode string and
''' a table of chosen materials. When Aceptar is clicked, comprobarADPrecio and comprobarDto read
''' the optional price change and discount from the form, and cargarMateriales uses them.
''' cargarMateriales selects the active sale materials for that mode and shapes each row like a
''' TarLineas record. It then adjusts each row's Precio and inserts one TarLineas line per row. The
''' check boxes and radio buttons only enable or disable their input groups; the two reading
''' functions check those controls again themselves.
''' </summary>
Public Class FrmAllMaterials

#Region "Declaraciones"

    ''' <summary>
    ''' Every query, insert, id lookup and SQL number format in cargarMateriales goes through this
    ''' one instance.
    ''' </summary>
    Dim negficha As New NEGFichas.General

    ''' <summary>
    ''' Tariff that receives the new lines; it is also written into the select as a constant
    ''' idTarifa column.
    ''' </summary>
    Dim idTarifa As Integer
    Dim Origen As String
    ''' <summary>
    ''' Read only in the "SELECCION" branch, where each row must have an idMaterial column that
    ''' converts with CInt.
    ''' </summary>
    Dim dtSelMat As New DataTable

#End Region

#Region "Constructores"

    ''' <summary>
    ''' The three values are only stored here; no data is loaded until Aceptar is clicked.
    ''' </summary>
    Public Sub New(ByVal pidTarifa As Integer, ByVal pOrigen As String, _
                    ByVal pdtSelMateriales As DataTable)

        MyBase.New()
        'Llamada requerida por el Diseñador
        InitializeComponent()

        idTarifa = pidTarifa
        Origen = pOrigen
        dtSelMat = pdtSelMateriales
    End Sub

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Closes without running any query or insert.
    ''' </summary>
    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles TBtnCancelar.Click

        Me.Close()

    End Sub

    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles TbtnAceptar.Click

        ' Both inputs are read before any database work. Either function returns Nothing after
        ' showing its parse error, and then nothing is inserted.
        Dim ADPrecioRes As Object = Me.comprobarADPrecio
        Dim DtoRes As Object = Me.comprobarDto
        If ADPrecioRes Is Nothing OrElse DtoRes Is Nothing Then
            Exit Sub
        End If
        ' At this point both values are boxed Doubles, so CDbl only unboxes them.
        Dim ADPrecio As Double = CDbl(ADPrecioRes)
        Dim Dto As Double = CDbl(DtoRes)

        cargarMateriales(ADPrecio, Dto)



    End Sub
#End Region

#Region "Metodos"
    ''' <summary>
    ''' Returns a signed amount, either euros or percent depending on the radio button. A negative
    ''' value lowers the price. If parsing fails, the message is shown and the function ends without
    ''' a value (Nothing), and the caller then adds no materials.
    ''' </summary>
    Private Function comprobarADPrecio()

        Dim ADPrecio As Double
        Try
            If Me.ChkADPrecio.Checked Then
                If Me.RBEuro.Checked Then
                    If Me.txtEuro.Text <> "" Then
                        ADPrecio = CDbl(Me.txtEuro.Text)
                    Else
                        ADPrecio = 0
                    End If
                ElseIf Me.RBPorciento.Checked Then
                    If Me.TxtPorciento.Text <> "" Then
                        ADPrecio = CDbl(Me.TxtPorciento.Text)
                    Else
                        ADPrecio = 0
                    End If
                End If
            Else
                ADPrecio = 0
            End If

            Return ADPrecio

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarADPrecio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Works like comprobarADPrecio for the discount box: unchecked or empty gives 0. Text that
    ''' CDbl cannot convert, such as "abc", shows the exception message and falls out of the
    ''' function with no value, so the caller stops.
    ''' </summary>
    Private Function comprobarDto()

        Dim Dto As Double

        Try
            If Me.ChkDto.Checked Then
                If Me.TxtDto.Text <> "" Then
                    Dto = CDbl(Me.TxtDto.Text)
                Else
                    Dto = 0
                End If
              
            Else
                Dto = 0
            End If

            Return Dto

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarDto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Builds an optional SQL filter for the mode and loads candidate rows shaped like TarLineas.
    ''' It then changes each row's Precio by ADPrecio and inserts every row into TarLineas. Dto is
    ''' only copied into Descuento and does not change the price.
    ''' </summary>
    Private Sub cargarMateriales(ByVal ADPrecio As Double, ByVal Dto As Double)

        Dim nuevo As Double
        Dim dt As New DataTable

        Dim Sql As String = ""
        Dim i, j, idPryGestion As Integer
        Dim pvp, pvp_opcion As Double
        Dim pvp_actualizado As Double
        Dim porciento As Double
        Dim idOpcionPVP As Integer

        Select Case Origen
            Case "SELECCION"
                ' If dtSelMat has no rows, Sql stays empty and the select below has no id filter
                ' at all.
                For i = 0 To dtSelMat.Rows.Count - 1
                    ' True only with two or more rows. The first id opens an outer parenthesis and
                    ' the last closes it, so ids 5, 7, 9 give " AND ((Material.idMaterial = 5)  OR
                    ' (Material.idMaterial = 7)  OR (Material.idMaterial = 9)) ".
                    If dtSelMat.Rows.Count - 1 > 0 Then
                        Select Case i
                            Case 0
                                Sql = " AND ((Material.idMaterial = " & _
                                        CInt(dtSelMat.Rows(i)("idMaterial")) & ") "
                            Case dtSelMat.Rows.Count - 1
                                Sql = Sql & " OR (Material.idMaterial = " & _
                                        CInt(dtSelMat.Rows(i)("idMaterial")) & ")) "
                            Case Else
                                Sql = Sql & " OR (Material.idMaterial = " & _
                                    CInt(dtSelMat.Rows(i)("idMaterial")) & ") "
                        End Select
                    Else
                        ' A single row needs no outer parentheses, e.g. " AND (Material.idMaterial
                        ' = 5) ".
                        Sql = " AND (Material.idMaterial = " & _
                                        CInt(dtSelMat.Rows(i)("idMaterial")) & ") "
                    End If
                Next

                ' Only materials with TipEstadoMaterial.Activo = 1 and Venta = 1 are returned. Dto
                ' and ADPrecio are written with the invariant culture so 12.5 appears as 12.5 and
                ' not 12,5, which would break the column list. Fecha is today's date as yyyyMMdd
                ' text, and PrecioOpcion keeps the original MatAnexo price.
                dt = negficha.EjecutarSelect("SELECT  " & _
                                             idTarifa & " as idTarifa, " & _
                                                               " Material.idMaterial as idMaterial, " & _
                                                               " Material.Descripcion as Descripcion, " & _
                                                               " MatAnexo.PrecioVenta as Precio,  " & _
                                                               Dto.ToString(System.Globalization.CultureInfo.InvariantCulture) & " as Descuento, " & _
                                                               " -1 as idCntFacturable, " & _
                                                               " 0 as descGenerico, " & _
                                                               " 0 as descProveedor, " & _
                                                               " 0 as descVenta, " & _
                                                               " -1 as idProveedor, " & _
                                                               " 'RBTNVENTA' as Opcion, " & _
                                                               " MatAnexo.PrecioVenta as PrecioOpcion,  " & _
                                                               ADPrecio.ToString(System.Globalization.CultureInfo.InvariantCulture) & " as IncrementoOpcion,  '" & _
                                                               Today.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & _
                                                               "' as Fecha, " & _
                                                               " 0 as descuentoProveedor, " & _
                                                               " NULL as idPryGestion" & _
                                                               " FROM Material " & _
                                                               "   LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial " & _
                                                               "   LEFT OUTER JOIN TipEstadoMaterial ON " & _
                                                               "Material.idTipEstadoMaterial = TipEstadoMaterial.idTipEstadoMaterial " & _
                                                               "WHERE (TipEstadoMaterial.Activo = 1)" & _
                                                               "    AND (Material.Venta = 1)" & Sql, NEGGeneral.General.tipoAcceso.Normal)
            ' Adds every active sale material that is not yet a line of this tariff.
            Case "TODOS"
                Dim dtIdMaterialesTarifa As New DataTable

                'Tomamos los Productos que ya se encuentran en TarLineas
                dtIdMaterialesTarifa = negficha.EjecutarSelect("SELECT * FROM TarLineas" & _
                                                    " WHERE idTarifa=" & idTarifa, NEGGeneral.General.tipoAcceso.Normal)

                ' Each existing line adds one exclusion, so lines for materials 3 and 8 give " AND
                ' (Material.idMaterial <> 3)  AND (Material.idMaterial <> 8) ". With no lines, Sql
                ' is empty and all active sale materials qualify.
                If dtIdMaterialesTarifa.Rows.Count > 0 Then
                    For i = 0 To dtIdMaterialesTarifa.Rows.Count - 1
                        Select Case i
                            Case 0
                                Sql = " AND (Material.idMaterial <> " & _
                                        CInt(dtIdMaterialesTarifa.Rows(i)("idMaterial")) & ") "
                            Case Else
                                Sql = Sql & " AND (Material.idMaterial <> " & _
                                    CInt(dtIdMaterialesTarifa.Rows(i)("idMaterial")) & ") "

                        End Select
                    Next
                Else
                    Sql = ""
                End If

                ' Same column list as the selection branch, so the insert loop below reads both
                ' results the same way.
                dt = negficha.EjecutarSelect("SELECT  " & _
                                             idTarifa & " as idTarifa, " & _
                                                               " Material.idMaterial as idMaterial, " & _
                                                               " Material.Descripcion as Descripcion, " & _
                                                               " MatAnexo.PrecioVenta as Precio,  " & _
                                                               Dto.ToString(System.Globalization.CultureInfo.InvariantCulture) & " as Descuento, " & _
                                                               " -1 as idCntFacturable, " & _
                                                               " 0 as descGenerico, " & _
                                                               " 0 as descProveedor, " & _
                                                               " 0 as descVenta, " & _
                                                               " -1 as idProveedor, " & _
                                                               " 'RBTNVENTA' as Opcion, " & _
                                                               " MatAnexo.PrecioVenta as PrecioOpcion,  " & _
                                                               ADPrecio.ToString(System.Globalization.CultureInfo.InvariantCulture) & " as IncrementoOpcion,  '" & _
                                                               Today.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & _
                                                               "' as Fecha, " & _
                                                               " 0 as descuentoProveedor, " & _
                                                               " NULL as idPryGestion" & _
                                                               " FROM Material " & _
                                                               "   LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial " & _
                                                               "   LEFT OUTER JOIN TipEstadoMaterial ON " & _
                                                               "Material.idTipEstadoMaterial = TipEstadoMaterial.idTipEstadoMaterial " & _
                                                               "WHERE (TipEstadoMaterial.Activo = 1)" & _
                                                               "    AND (Material.Venta = 1)" & Sql, NEGGeneral.General.tipoAcceso.Normal)
        End Select

        ' Empty results, including an unknown Origen, go to the Else branch: the form closes and
        ' the user is told nothing more can be added.
        If dt.Rows.Count > 0 Then

            ' First pass: rewrites only the Precio column. A percentage is applied as (100 +
            ' value) / 100 times the price: 20 with 10 gives 22, and with -10 gives 18. Euros are
            ' added: 20 with 10 gives 30. A null price counts as 0, so a percentage leaves 0 but
            ' euros give the euro amount itself.
            For i = 0 To dt.Rows.Count - 1

                'PVP
                If IsDBNull(dt.Rows(i).Item("Precio")) Then
                    pvp = 0
                Else
                    pvp = CDbl(dt.Rows(i).Item("Precio"))
                End If

                'Cuando las dos cantidades son iguales, no hay incremento
                'Pero cuando el IncrementoOpcion<>0 tenemos que revisar si se le aplica
                'un porcentaje, si es así a ese % le añdimos un 100%
                'pero si es un euro el IncrementoOpcion entonces se lo sumamos al PVP
                If ADPrecio <> 0 Then
                    If RBPorciento.Checked = True Then
                        porciento = 100 + ADPrecio
                        nuevo = (pvp * porciento) / 100
                    ElseIf RBEuro.Checked = True Then
                        nuevo = pvp + ADPrecio
                    End If

                    If nuevo.ToString = "" Then
                        nuevo = 0
                    End If

                    pvp_actualizado = nuevo
                Else
                    pvp_actualizado = pvp
                End If

                ' Writes only when the price changed, so a null Precio with no adjustment stays
                ' DBNull until the second loop reads it as 0.
                If pvp_actualizado <> pvp Then
                    dt.Rows(i).Item("Precio") = pvp_actualizado
                End If

            Next

            ' Second pass: one INSERT per row, which reads the prices already changed in the first
            ' pass.
            For j = 0 To dt.Rows.Count - 1

                'idPryGestion
                If IsDBNull(dt.Rows(j).Item("idPryGestion")) Then
                    idPryGestion = -1
                Else
                    idPryGestion = CInt(dt.Rows(j).Item("idPryGestion"))
                End If

                'PVP
                If IsDBNull(dt.Rows(j).Item("Precio")) Then
                    pvp = 0
                Else
                    pvp = CDbl(dt.Rows(j).Item("Precio"))
                End If

                'PrecioOpcion
                If IsDBNull(dt.Rows(j).Item("PrecioOpcion")) Then
                    pvp_opcion = 0
                Else
                    pvp_opcion = CDbl(dt.Rows(j).Item("PrecioOpcion"))
                End If

                'Calculamos el idMaximo en la tabla de TarLineas
                idOpcionPVP = negficha.CalcularIdMaximo("TarLineas", NEGGeneral.General.tipoAcceso.Normal)

                'Insercción de los nuevos materiales que tienen un precio de venta
                negficha.EjecutarSQL("INSERT INTO TarLineas " & _
                                     "(idTarLineas, " & _
                                     "idTarifa, " & _
                                     "idMaterial, " & _
                                     "descripcion, " & _
                                     "Precio, " & _
                                     "Descuento, " & _
                                     "idCntFacturable, " & _
                                     "descGenerico, " & _
                                     "descProveedor, " & _
                                     "descVenta, " & _
                                     "idProveedor, " & _
                                     "Opcion, " & _
                                     "PrecioOpcion, " & _
                                     "IncrementoOpcion, " & _
                                     "Fecha, " & _
                                     "DescuentoProveedor, " & _
                                     "idPryGestion) " & _
                                     "VALUES (" & idOpcionPVP & ", " & _
                                     dt.Rows(j).Item("idTarifa") & ", " & _
                                     dt.Rows(j).Item("idMaterial") & ", '" & _
                                     Replace(dt.Rows(j).Item("descripcion").ToString, "'", "''") & "', " & _
                                     negficha.FormatoSql(pvp.ToString) & ", " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("Descuento"))) & ", " & _
                                     dt.Rows(j).Item("idCntFacturable") & ", " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("descGenerico"))) & ", " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("descProveedor"))) & ", " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("descVenta"))) & ", " & _
                                     dt.Rows(j).Item("idProveedor") & ", '" & _
                                     dt.Rows(j).Item("Opcion") & "', " & _
                                     negficha.FormatoSql(pvp_opcion.ToString) & ", " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("IncrementoOpcion"))) & ", '" & _
                                     dt.Rows(j).Item("Fecha") & "', " & _
                                     negficha.FormatoSql(CStr(dt.Rows(j).Item("DescuentoProveedor"))) & ", " & _
                                     idPryGestion & " " & _
                                     ")", NEGGeneral.General.tipoAcceso.Normal)

            Next

            Me.Close()

            Select Case Origen
                Case "TODOS"
                    MessageBox.Show("Materiales activos de venta añadidos a la tarifa.", "Tarifa - Agregar Materiales Activos de Venta", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select

        Else
            Close()
            MessageBox.Show("No hay más materiales activos de venta que poder añadir a la tarifa.", "Tarifa - Agregar Materiales Activos de Venta", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region

#Region "Check & RadioButton"
    ''' <summary>
    ''' Enabling the group only affects input; comprobarADPrecio checks ChkADPrecio itself, so text
    ''' left in a disabled box counts as 0.
    ''' </summary>
    Private Sub ChkADPrecio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkADPrecio.CheckedChanged
        If Me.ChkADPrecio.Checked = True Then
            Me.GBADPrecio.Enabled = True
        ElseIf Me.ChkADPrecio.Checked = False Then
            Me.GBADPrecio.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as for the price group; comprobarDto checks ChkDto itself.
    ''' </summary>
    Private Sub ChkDto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDto.CheckedChanged
        If Me.ChkDto.Checked = True Then
            Me.GBDto.Enabled = True
        ElseIf Me.ChkDto.Checked = False Then
            Me.GBDto.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so after either one changes, exactly one of GBEuro and
    ''' GBPorciento is enabled. Unchecking Euro forces Porciento on, so cargarMateriales never has
    ''' ADPrecio with neither mode checked.
    ''' </summary>
    Private Sub RBEuro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBEuro.CheckedChanged, RBPorciento.CheckedChanged

        If Me.RBEuro.Checked = True Then
            Me.GBEuro.Enabled = True
            Me.RBPorciento.Checked = False
            Me.GBPorciento.Enabled = False
        ElseIf Me.RBEuro.Checked = False Then
            Me.GBEuro.Enabled = False
            Me.RBPorciento.Checked = True
            Me.GBPorciento.Enabled = True
        End If

    End Sub

#End Region

End Class
