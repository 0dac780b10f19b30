Option Strict Off
Option Explicit On
Public Class FrmNSerie

    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' Each constructor fills only the fields of its own mode, and the rest keep 0 or Nothing. For
    ''' example, idAlm is 0 in retire mode and COri is not set in work-order mode.
    ''' </summary>
    Dim idMat As Integer, idAlm As Integer, COri As Integer, CPte As Integer, idPCL As Integer, idACL As Integer, CAA As Integer, CA As Integer, idOTL As Integer, idPVL As Integer, idAVL As Integer
    Dim Mat As String, Alm As String, ORIGEN As String, idMatNSerie As Integer, NNSer As Integer, STOCK As Integer, idUltMNS As Integer

    ''' <summary>
    ''' Constructor para llamar al formulario desde una linea de un documento de regulación. 
    ''' Proviene de coincidencias entre las entradas y salidas a materiales a las que se le quieren añadir y/o asociar Números de Serie.
    ''' </summary>
    ''' <param name="idMaterial">ID del Material del que queremos modificar el stock.</param>
    ''' <param name="Material">Denominación del Material del que queremos modificar el stock.</param>
    ''' <param name="idAlmacen">ID Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="Almacen">Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="CantidadOrigen">Inicializar cantidad solicitada con el origen que nos hace llamar a esta función.</param>
    ''' <remarks>
    ''' Al cargarse la form aparecerán los NSeries disponibles para el idMAterial indicado.
    ''' </remarks>
    Public Sub New(ByVal idMaterial As Integer, ByVal Material As String, ByVal idAlmacen As Integer, ByVal Almacen As String, ByVal CantidadOrigen As Integer)
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()

            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
            idMat = idMaterial
            Mat = Material
            idAlm = idAlmacen
            COri = CantidadOrigen
            Alm = Almacen
            ORIGEN = "REGULACION"

        Catch ex As Exception
            ' An exception here is shown and not rethrown, so the caller still receives the form.
            MessageBox.Show(ex.Message, "Constructor Origen: Regulación", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Constructor el sistema proviene de una consulta de cantidad pendiente en Alumina procedentes de Albaranes de Compra.
    ''' Genera un nuevo NSerie asociado a un material en un Almacén concreto para el control de existencias.
    ''' </summary>
    ''' <param name="idMaterial">ID del Material del que queremos modificar el stock.</param>
    ''' <param name="Material">Denominación del Material del que queremos modificar el stock.</param>
    ''' <param name="idAlmacen">ID Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="Almacen">Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="CantidadPteS">Inicializar cantidad solicitada con el origen que nos hace llamar a esta función.</param>
    ''' <param name="Ori">Cadena que define el origen que accede a la pantalla</param>
    ''' <param name="idTablaLin">Línea en la que estamos trabajando</param>
    ''' <remarks>
    ''' La función no sólo se usará desde la Alumina, también se usará cuando la llamada proviene directamente de una linea de albarán de compra.
    '''            · AlCompra
    ''' La función obviamente se puede invocar desde la línea de creación y edición.
    '''            · AlCompra
    ''' </remarks>
    Public Sub New(ByVal idMaterial As Integer, ByVal Material As String, ByVal idAlmacen As Integer, ByVal Almacen As String, ByVal CantidadPteS As Integer, ByVal Ori As String, ByVal idTablaLin As Integer)
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()

            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
            idMat = idMaterial
            Mat = Material
            idAlm = idAlmacen
            COri = CantidadPteS
            Alm = Almacen
            ORIGEN = Ori

            ' Any other Ori leaves all four line ids at 0.
            Select Case ORIGEN
                Case "ALCOMPRA"
                    idACL = idTablaLin
                Case "GENERARALCOMPRA"
                    idPCL = idTablaLin
                Case "GENERARALVENTA"
                    idPVL = idTablaLin
                Case "ALVENTA"
                    idAVL = idTablaLin
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor Origen: AlCompra, Generar AlCompra, Generar AlVenta, AlVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Constructor para llamar a la función Número de Serie, 
    ''' debido a que existe la posibilidad de dar de baja ese NSerie sea cual sea el Estado que presente, debido a no disponer de Stock.
    ''' </summary>
    ''' <param name="idMaterial">ID del Material del que queremos modificar el stock.</param>
    ''' <param name="Material">Denominación del Material del que queremos modificar el stock.</param>
    ''' <param name="idTablaLin">Linea del albarán de compra que nos proporciona el ID del Material y la Cantidad a eliminar.</param> 
    ''' <param name="NNSERIES">Según la página de negocio proporcionamos el total de NSeries asociados a un Material en ALMA.</param>
    ''' <param name="NSTOCK">Stock total de un Material asociado a un Stock.</param>
    ''' <param name="Ori">Literal para conocer el origen de la función.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal idMaterial As Integer, ByVal Material As String, ByVal idTablaLin As Integer, ByVal NNSERIES As Integer, ByVal NSTOCK As Integer, ByVal Ori As String)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        idMat = idMaterial
        Mat = Material
        ORIGEN = Ori
        NNSer = NNSERIES
        STOCK = NSTOCK
        ' Only DAR_DE_BAJA keeps idTablaLin, in idPCL. This overload sets no warehouse, so idAlm
        ' stays 0, and the retire-mode queries filter by material only.
        If ORIGEN = "DAR_DE_BAJA" Then
            idPCL = idTablaLin
        End If
    End Sub

    ''' <summary>
    ''' Constructor para llamar a la función Número de Serie, 
    ''' debido a que existe la posibilidad de dar de baja ese NSerie sea cual sea el Estado que presente, debido a no disponer de Stock.
    ''' </summary>
    ''' <param name="pidMaterial">ID del Material del que queremos modificar el stock.</param>
    ''' <param name="pMaterial">Denominación del Material del que queremos modificar el stock.</param>
    ''' <param name="pidAlmacen">ID Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="pAlmacen">Almacén sobre el que queremos modificar el stock del Material.</param>
    ''' <param name="pCAA">Indica la cantidad que ha de estar Asignada en cuanto a Número de Serie.</param>
    ''' <param name="pCA">Indica la cantidad Asignada en cuanto a Número de Serie.</param>
    ''' <param name="pidTablaLin">Retorna la línea en la que estamos trabajan.</param>
    ''' <remarks>
    ''' - pCAA - Indica la cantidad que está asignada a la línea. Código de la línea y cantidad es conocida.
    '''          Hay casos que no será asi, pero como pasa en la orden de Trabajo cumple el precepto.
    ''' - pCCA - Mide la cantidad que hay que asignar a la línea. Código línea conocido y cantidad por asignar no.
    '''          Se usará cuando el formulario se llame desde un fichero en el que no sabemos a ciencia cierta el total a asignar.
    '''          Como es en Regulación muchas veces descuadrada. Es conocido el Almacén y estudiaremos que hacemos dado que tiene Stock negativo
    ''' </remarks>
    Public Sub New(ByVal pidMaterial As Integer, ByVal pMaterial As String, ByVal pidAlmacen As Integer, ByVal pAlmacen As String, ByVal pCAA As Integer, ByVal pCA As Integer, ByVal pidTablaLin As Integer)
        InitializeComponent()

        ' A sixth argument of type Integer selects this work-order overload. A String in that
        ' position selects the overload that takes Ori instead, so callers pick the mode by the
        ' argument's type.
        idMat = pidMaterial
        Mat = pMaterial
        idAlm = pidAlmacen
        Alm = pAlmacen
        CAA = pCAA
        CA = pCA
        ORIGEN = "ORDENTRABAJO"

        idOTL = pidTablaLin
    End Sub

    Private Sub FrmNSerie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            TxtidMaterial.Text = idMat
            TxtMaterial.Text = Mat
            idUltMNS = negficha.CalcularIdMaximo("MatNSerie", NEGGeneral.General.tipoAcceso.SinFiguras)
            With Me
                Select Case ORIGEN
                    Case "REGULACION"
                        'Procedente desde la Regulación de Almacenes
                        TBtnCancelar.Enabled = False
                        TxtAlmacen.Text = Alm
                        'Cantidad a Asignar, cuando llega está en función del origen explicado en constructores
                        TxtCAAsignar.Text = COri
                        'Cantidad Asignada, ha de partir de cero ya que hay muchas líneas en las que no sé cuanto me la han dado
                        Dim dt As New DataTable
                        ' Counts state-0 serials of the material in this warehouse, so Cantidad
                        ' Asignada starts from the existing serial stock, not from serials tied to
                        ' a line. count(*) returns one row, holding 0 when nothing matches.
                        dt = negficha.EjecutarSelect("SELECT count(*) as CAsignada FROM MatNSerie WHERE idAlmacen=" & idAlm & " AND idMaterial=" & idMat & " AND idTipEstadoNSerie=0", NEGGeneral.General.tipoAcceso.SinFiguras)
                        If dt.Rows.Count > 0 Then
                            TxtCAsignada.Text = dt.Rows(0).Item("CAsignada")
                        Else
                            TxtCAsignada.Text = COri
                        End If

                        ' Hiding the button does not stop adding. accionADDNSerie also runs from
                        ' TxtNSerieAdd on Enter and on Validated, and GBNSerieAdd stays enabled in
                        ' this mode.
                        BtnAddNSerie.Visible = False
                        GBNSerieAsociar.Enabled = False
                        BtnColorear.Visible = True
                    Case "GENERARALCOMPRA"
                        'Procedente desde el Alta de un proceso de Albarán de Compra.
                        TBtnCancelar.Enabled = True
                        TxtAlmacen.Text = Alm
                        'Cantidad a Asignar, cuando llega está en función del origen explicado en constructores
                        TxtCAAsignar.Text = COri
                        'Cantidad Asignada, ha de partir de cero ya que hay muchas líneas en las que no sé cuanto me la han dado
                        TxtCAsignada.Text = 0
                        BtnAddNSerie.Visible = False
                        GBNSerieAsociar.Enabled = False
                        BtnColorear.Visible = True
                    Case "GENERARALVENTA"
                        TBtnCancelar.Enabled = True

                        TxtAlmacen.Text = Alm
                        'Cantidad a Asignar, cuando llega está en función del origen explicado en constructores
                        TxtCAAsignar.Text = COri
                        'Cantidad Asignada, ha de partir de cero ya que hay muchas líneas en las que no sé cuanto me la han dado
                        Dim dtCAsignada2 As New DataTable
                        ' Counts state-1 serials linked through idPedVentaLin to the sales-order
                        ' line idPVL.
                        dtCAsignada2 = negficha.EjecutarSelect("SELECT count(*) as CAsignada FROM MatNSerie INNER JOIN AlVentaLinNSerie ON MatNSerie.idMatNSerie=AlVentaLinNSerie.idMatNSerie WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=1 AND AlVentaLinNSerie.idPedVentaLin=" & idPVL, NEGGeneral.General.tipoAcceso.SinFiguras)
                        If dtCAsignada2.Rows.Count > 0 Then
                            TxtCAsignada.Text = dtCAsignada2.Rows(0).Item("CAsignada")
                        Else
                            TxtCAsignada.Text = 0
                        End If

                        BtnAddNSerie.Visible = True
                        RBBaja.Visible = True

                        RBPredAlmacen.Text = "NSeries Disponibles"
                        RBAllAlmacenes.Text = "NSeries Vendidos"

                        GBNSerieAsociar.Enabled = True
                        ' GBNSerieAsociar and GBNSerieAdd share the same location and size, so
                        ' z-order decides which one the user sees. In sales and work-order modes
                        ' the associate group is raised, and the add group is disabled and
                        ' lowered.
                        GBNSerieAsociar.BringToFront()
                        GBNSerieAdd.Enabled = False
                        GBNSerieAdd.SendToBack()
                    Case "ALVENTA"
                        TBtnCancelar.Enabled = True
                        TxtAlmacen.Text = Alm
                        'Cantidad a Asignar, cuando llega está en función del origen explicado en constructores
                        TxtCAAsignar.Text = COri
                        Dim dtCAsignada As New DataTable
                        ' Counts state-1 serials linked to delivery line idAVL through link rows
                        ' with CANTIDAD=1.
                        dtCAsignada = negficha.EjecutarSelect("SELECT count(*) as CAsignada FROM MatNSerie INNER JOIN AlVentaLinNSerie ON MatNSerie.idMatNSerie=AlVentaLinNSerie.idMatNSerie WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=1 AND AlVentaLinNSerie.idAlVentaLin=" & idAVL & "AND AlVentaLinNSerie.CANTIDAD=1", NEGGeneral.General.tipoAcceso.SinFiguras)
                        If dtCAsignada.Rows.Count > 0 Then
                            TxtCAsignada.Text = dtCAsignada.Rows(0).Item("CAsignada")
                        Else
                            TxtCAsignada.Text = 0
                        End If

                        BtnAddNSerie.Visible = True
                        RBBaja.Visible = True

                        RBPredAlmacen.Text = "NSeries Disponibles"
                        RBAllAlmacenes.Text = "NSeries Vendidos"

                        GBNSerieAsociar.Enabled = True
                        GBNSerieAsociar.BringToFront()
                        GBNSerieAdd.Enabled = False
                        GBNSerieAdd.SendToBack()
                    Case "ALCOMPRA"
                        'Procedente desde Albarán de Compra en modo edición
                        TBtnCancelar.Enabled = True
                        TxtAlmacen.Text = Alm
                        'Cantidad a Asignar, cuando llega está en función del origen explicado en constructores
                        TxtCAAsignar.Text = COri
                        'Cantidad Asignada, ha de partir de cero ya que hay muchas líneas en las que no sé cuanto me la han dado
                        Dim dtCAsignada As New DataTable
                        ' Counts serials linked to purchase line idACL that are still in state 0
                        ' and whose link has CANTIDAD=1. Retiring a serial in this mode zeroes
                        ' CANTIDAD on the link rather than deleting it, so retired serials drop
                        ' out of this count.
                        dtCAsignada = negficha.EjecutarSelect("SELECT count(*) as CAsignada FROM AlCompraLinNSerie LEFT OUTER JOIN MatNSerie ON AlCompraLinNSerie.idMatNserie = MatNSerie.idMatNSerie WHERE idAlCompraLin=" & idACL & " AND idTipEstadoNSerie=0 AND AlCompraLinNSerie.CANTIDAD=1", NEGGeneral.General.tipoAcceso.SinFiguras)
                        If dtCAsignada.Rows.Count > 0 Then
                            TxtCAsignada.Text = dtCAsignada.Rows(0).Item("CAsignada")
                        Else
                            TxtCAsignada.Text = 0
                        End If
                        BtnAddNSerie.Visible = False
                        GBNSerieAsociar.Enabled = False
                        BtnColorear.Visible = True
                    Case "DAR_DE_BAJA"
                        ' Cancel is disabled and the form has no control box, so Aceptar, which
                        ' requires a zero difference, is the button left for closing.
                        TBtnCancelar.Enabled = False

                        GBNSerieAdd.Enabled = False
                        ' Retire mode reuses the quantity boxes: stock takes the place of the
                        ' quantity to assign, and the serial count takes the place of the assigned
                        ' count. A stock of 5 with 7 serials gives -2, so two serials must be
                        ' retired before Aceptar will close.
                        LabelEx4.Text = "Stock"
                        LabelEx5.Text = "NSeries"

                        TxtCAAsignar.Text = STOCK
                        TxtCAsignada.Text = NNSer

                        RBPredAlmacen.Text = "NSeries Disponibles"
                        RBAllAlmacenes.Text = "NSeries Baja"

                        GBNSerieAsociar.Enabled = False
                    Case "ORDENTRABAJO"
                        TBtnCancelar.Enabled = True

                        ' Work-order counts come from the caller and are not queried.
                        TxtCAAsignar.Text = CAA
                        TxtCAsignada.Text = CA
                        TxtAlmacen.Text = Alm

                        RBBaja.Visible = True

                        RBPredAlmacen.Text = "NSeries Disponibles"
                        RBAllAlmacenes.Text = "NSeries Vendidos"

                        GBNSerieAsociar.Enabled = True
                        GBNSerieAsociar.BringToFront()
                        GBNSerieAdd.Enabled = False
                        GBNSerieAdd.SendToBack()
                End Select
                ' Diferencia is the quantity to assign minus the assigned count. For example, 5 -
                ' 3 = 2 means two more serials are needed, and -1 means one must be retired. With
                ' an unknown ORIGEN both boxes are empty, CInt fails, and the grid is not loaded.
                TxtCDiferencia.Text = CInt(TxtCAAsignar.Text) - CInt(TxtCAsignada.Text)
                TxtCAAsignar.Focus()
                cargarGridReg()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmNSerie_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "VALIDACIONES CANTIDADES"
    Private Sub RBPredAlmacen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPredAlmacen.CheckedChanged
        If RBPredAlmacen.Checked = True Then
            RBBaja.Checked = False
            RBAllAlmacenes.Checked = False
        End If
        ' Switching options raises CheckedChanged on both the button being unchecked and the one
        ' being checked, so the grid is usually reloaded twice per click.
        cargarGridReg()
    End Sub

    Private Sub RBAllAlmacenes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBAllAlmacenes.CheckedChanged
        If RBAllAlmacenes.Checked = True Then
            RBBaja.Checked = False
            RBPredAlmacen.Checked = False
        End If
        cargarGridReg()
    End Sub

    Private Sub RBBaja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBBaja.CheckedChanged
        If RBBaja.Checked = True Then
            RBAllAlmacenes.Checked = False
            RBPredAlmacen.Checked = False
        End If
        cargarGridReg()
    End Sub

    Private Sub TxtCAAsignar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCAAsignar.Validated
        Try
            'Como la cantidad a Asignar ha variado el sistema valida
            TxtCDiferencia.Text = CInt(TxtCAAsignar.Text) - CInt(TxtCAsignada.Text)

            ' Focus moves to the box that fixes the sign of the difference: positive to add
            ' (associate in work-order mode), negative to retire, and zero to Aceptar.
            If CInt(TxtCDiferencia.Text) > 0 Then
                Select Case ORIGEN
                    Case "ORDENTRABAJO"
                        TxtNSerieAsociar.Focus()
                    Case Else
                        TxtNSerieAdd.Focus()
                End Select
            ElseIf CInt(TxtCDiferencia.Text) < 0 Then
                TxtNSerieDel.Focus()
            Else
                TBtnAceptar.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtCAAsignar_Validated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

#Region "AÑADIR NSERIE"
    Private Sub TxtNSerieAdd_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNSerieAdd.Validated
        'Validaciones para poder dar de alta True & False
        Try
            ' accionADDNSerie runs both on Enter and when the box loses focus. After a successful
            ' add the box is cleared, so leaving it afterwards inserts nothing.
            accionADDNSerie()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieAdd_Validated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TxtNSerieAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNSerieAdd.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                accionADDNSerie()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieAdd_KeyDown", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TxtNSerieDel_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNSerieDel.Validated
        'Validaciones para poder dar de alta True & False
        Try
            ' As with adding, this runs on Enter and on leaving the box. accionBajaNSerie clears
            ' the box on success and does nothing with empty text.
            accionBajaNSerie()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieDel_Validated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TxtNSerieDel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNSerieDel.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                accionBajaNSerie()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieDel_KeyDown", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "ASOCIAR NSERIE"

    Private Sub TxtNSerieAsociar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNSerieAsociar.Validated
        Dim dtNS As New DataTable, texto As String, idNSerie As Integer
        Try
            texto = TxtNSerieAsociar.Text
            If texto <> "" Then
                ' The lookup matches material, serial text and state 0. A serial already in
                ' state 1 or 2 is not found and is reported as not valid.
                dtNS = negficha.EjecutarSelect("SELECT * FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND NSERIE='" & Replace(texto, "'", "''") & "' AND IDTIPESTADONSERIE=0", NEGGeneral.General.tipoAcceso.SinFiguras)
                If dtNS.Rows.Count > 0 Then
                    idNSerie = dtNS.Rows(0).Item("idMatNSerie")
                    accionAsociarNSerie(idNSerie)
                Else
                    MessageBox.Show("Seleccione un NSerie de entre los disponibles, el NSerie introducido no es valido.", "Asociar NSerie - Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Clearing the box means the next Validated finds it empty and does not repeat
                    ' the message.
                    TxtNSerieAsociar.Text = ""
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieAsociar_Validated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TxtNSerieAsociar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNSerieAsociar.KeyDown
        Dim dtNS As New DataTable, texto As String, idNSerie As Integer
        Try
            If e.KeyCode = Keys.Enter Then
                texto = TxtNSerieAsociar.Text
                If texto <> "" Then
                    dtNS = negficha.EjecutarSelect("SELECT * FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND NSERIE='" & Replace(texto, "'", "''") & "' AND IDTIPESTADONSERIE=0", NEGGeneral.General.tipoAcceso.SinFiguras)
                    If dtNS.Rows.Count > 0 Then
                        idNSerie = dtNS.Rows(0).Item("idMatNSerie")
                        ' accionAsociarNSerie clears the box on success, so the Validated that
                        ' follows when focus leaves does not link the serial a second time.
                        accionAsociarNSerie(idNSerie)
                    Else
                        MessageBox.Show("Seleccione un NSerie de entre los disponibles, el NSerie introducido no es valido.", "Asociar NSerie - Operación cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        TxtNSerieAsociar.Text = ""
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TxtNSerieAsociar_KeyDown", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "ACCIONES TOOLBAR"
    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            ' Closing is allowed only at zero difference. TMPaddCAsignar is written before Close
            ' so the value is in place once the form is gone.
            If CDbl(TxtCDiferencia.Text) = 0 Then
                TMPaddCAsignar()
                Me.Close()
            Else
                MessageBox.Show("Para poder cerrar la cantidad de diferencia ha de ser 0. " & vbCrLf & "Compruebe si ha de crear o eliminar NSeries.", "Crear - Eliminar NSeries", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        ' Only a zero assigned count writes to TMPaddCAsignar on cancel, and the value it writes
        ' is 0.
        If CDbl(TxtCAsignada.Text) = 0 Then
            TxtCAAsignar.Text = 0
            TMPaddCAsignar()
            Me.Close()
        ElseIf CDbl(TxtCAsignada.Text) > 0 Then
            TxtCAsignada.Text = 0
            TxtCAAsignar.Text = 0
            Me.Close()
        ElseIf CDbl(TxtCAsignada.Text) < 0 Then
            ' A negative assigned count is undone by returning that many state-2 serials of the
            ' material to state 0, from any warehouse. For example, an assigned count of -2 gives
            ' TOP 2. If no state-2 row is found, the form stays open.
            Dim tmpCA As Integer = CInt(TxtCAsignada.Text) * (-1)
            Dim dtbs As New DataTable
            dtbs = negficha.EjecutarSelect("SELECT TOP " & tmpCA & " * FROM MATNSERIE WHERE idMaterial=" & idMat & " AND idTipEstadoNSerie=2", NEGGeneral.General.tipoAcceso.SinFiguras)
            If dtbs.Rows.Count > 0 Then
                Dim fila, idMatNSerie As Integer
                For fila = 0 To dtbs.Rows.Count - 1
                    idMatNSerie = dtbs.Rows(fila).Item("idMatNserie")
                    negficha.EjecutarSQL("UPDATE MATNSERIE SET IDTIPESTADONSERIE=0 WHERE IDMATNSERIE=" & idMatNSerie, NEGGeneral.General.tipoAcceso.SinFiguras)
                Next
                TxtCAsignada.Text = 0
                TxtCAAsignar.Text = 0
                Me.Close()
            End If
        End If

    End Sub
#End Region

    'Sección de funciones para la carga del Grid
#Region "FUNCIONES"
    Private Sub cargarGridReg()
        Dim DT As New DataTable, SQL As String
        Try
            Select Case ORIGEN
                Case "ALCOMPRA"
                    SQL = SQLAlCompra()
                Case "GENERARALCOMPRA"
                    SQL = SQLGenerarAlCompra()
                Case "REGULACION"
                    SQL = SQLRegulacion()
                Case "DAR_DE_BAJA"
                    SQL = SQLDarDeBaja()
                Case "ORDENTRABAJO"
                    SQL = SQLGenerarAlVenta()
                Case "GENERARALVENTA"
                    SQL = SQLGenerarAlVenta()
                Case "ALVENTA"
                    SQL = SQLGenerarAlVenta()
            End Select

            ' SQL stays Nothing when ORIGEN is unknown or not yet set. Setting
            ' RBPredAlmacen.Checked inside InitializeComponent raises CheckedChanged before any
            ' constructor has assigned ORIGEN, and this check keeps that first call from running a
            ' query.
            If SQL <> Nothing Then
                DT = negficha.EjecutarSelect(SQL, NEGGeneral.General.tipoAcceso.SinFiguras)
                If DT.Rows.Count > 0 Then
                    ' Columns are cleared before rebinding because the queries return different
                    ' column sets. For example, the sold view adds Ped. Venta, Orden Trabajo and
                    ' Alb. Venta.
                    GV.Columns.Clear()
                    GC.DataSource = DT

                    ' Every grid query selects MatNSerie.*, so these four columns exist. A query
                    ' missing one of them would make GV.Columns(...) return Nothing here.
                    ' ColorearLineas still reads idTipEstadoNSerie from the data while the column
                    ' is hidden.
                    GV.Columns("idMatNSerie").Visible = False
                    GV.Columns("idAlmacen").Visible = False
                    GV.Columns("idMaterial").Visible = False
                    GV.Columns("idTipEstadoNSerie").Visible = False
                    GV.BestFitColumns()
                Else
                    ' On an empty result, only the columns are cleared and DataSource keeps the
                    ' previous table.
                    GV.Columns.Clear()
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridReg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


#End Region

#Region "CONSULTA"

    Private Function SQLAlCompra() As String
        Dim SQL, SQLStr As String
        Try
            'Diferencia desde una consulta creada para tal función pasamos a realizarla
            'Se agrupa por Líneas, dado que no es lo mismo los números de serie que tengo que añadir que los que me han indicado.
            If RBPredAlmacen.Checked = True Then
                Dim dtser As New DataTable
                ' Builds an IN list of the serial ids linked to purchase line idACL; links to 12
                ' and 15 give "12, 15". With no link rows, SQL stays Nothing and the grid is not
                ' reloaded.
                dtser = negficha.EjecutarSelect("SELECT * FROM AlCompraLinNSerie WHERE idAlCompraLin=" & idACL, NEGGeneral.General.tipoAcceso.SinFiguras)
                If dtser.Rows.Count > 0 Then
                    Dim fila As Integer
                    For fila = 0 To dtser.Rows.Count - 1
                        If fila = 0 Then
                            SQLStr = ""
                        End If 'valida el que el Texto esté vacial
                        If dtser.Rows(fila).Item("idMatNSerie").ToString <> "" Then SQLStr = SQLStr & dtser.Rows(fila).Item("idMatNSerie").ToString
                        'Antes de salir ponemos la coma y seguimos a por el siguiente
                        If fila <> dtser.Rows.Count - 1 Then SQLStr = SQLStr & ", "
                    Next
                    'Ahora quango al próximo punto
                    'El filtrado
                    SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMatNSerie IN (" & SQLStr & ")" & _
                            " ORDER BY MatNSerie.idTipEstadoNSerie"
                End If
            Else
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat
            End If
            SQLAlCompra = SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLGenerarAlCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Function SQLGenerarAlCompra() As String
        Dim SQL As String
        Try
            'SQL del Grid
            If RBPredAlmacen.Checked = True Then 'Esta marcada
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idAlmacen=" & idAlm & _
                            " ORDER BY MatNSerie.idTipEstadoNSerie"
            Else
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat
            End If
            SQLGenerarAlCompra = SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLGenerarAlCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Function SQLRegulacion() As String
        Dim SQL As String
        Try
            'SQL del Grid
            If RBPredAlmacen.Checked = True Then 'Esta marcada
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idAlmacen=" & idAlm & _
                            " ORDER BY MatNSerie.idTipEstadoNSerie"
            Else
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat
            End If
            SQLRegulacion = SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLDarDeBaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Neither view filters by warehouse, because this mode carries no warehouse id.
    ''' </summary>
    Private Function SQLDarDeBaja() As String
        Dim SQL As String
        Try
            'SQL del Grid
            If RBPredAlmacen.Checked = True Then
                'ESTÁ MARCADA la PESTAÑA de NSeries Dispobibles
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & _
                            " AND MatNSerie.idTipEstadoNSerie=0"
            Else
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                            " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                            " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & _
                            " AND MatNSerie.idTipEstadoNSerie=2"
            End If
            SQLDarDeBaja = SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLDarDeBaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Function SQLGenerarAlVenta() As String
        Dim SQL As String
        Try
            'SQL del Grid
            If RBPredAlmacen.Checked = True Then
                ' Together the two halves cover every state-0 serial of the material, in this
                ' warehouse and in the others.
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                        " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                        " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=0 AND MatNSerie.idAlmacen=" & idAlm & _
                        " UNION SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                        " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                        " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=0 AND MatNSerie.idAlmacen<>" & idAlm
            ElseIf RBAllAlmacenes.Checked = True Then
                ' The grid shows one row per AlVentaLinNSerie row, so a serial linked more than
                ' once appears more than once. Each subquery fills a document number only for the
                ' line id set on that link.
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie', " & _
                         "(SELECT TOP 1 NUMOFICIAL FROM PedVenta inner join PedVentalinea ON PedVenta.idPedVenta=PedVentalinea.idPedVenta WHERE PedVentalinea.IDPedVentalinea=AlVentaLinNSerie.IDPedVentalin ) AS 'Ped. Venta', " & _
                         "(SELECT TOP 1 NUMOFICIAL FROM OrdenTrabajo inner join Ordentrabajolin ON OrdenTrabajo.idOrdenTrabajo=OrdenTrabajolin.idOrdenTrabajo WHERE OrdenTrabajoLIN.IDOrdenTrabajoLIN=AlVentaLinNSerie.idOrdenTrabajoLin ) AS 'Orden Trabajo', " & _
                         "(SELECT TOP 1 NUMOFICIAL FROM AlVenta inner join AlVentalin ON AlVenta.idAlVenta=AlVentalin.idAlVenta WHERE AlVentalin.IDAlVentalin=AlVentaLinNSerie.IDAlVentalin ) AS 'Alb. Venta' " & _
                         "FROM MatNSerie LEFT OUTER JOIN   " & _
                         " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                         " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen   " & _
                         " INNER JOIN AlVentaLinNSerie ON MatNSerie.idMatNSerie=AlVentaLinNSerie.idMatNSerie WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=1"
            ElseIf RBBaja.Checked = True Then
                ' These are state-2 serials, the state accionBajaNSerie writes.
                SQL = "SELECT MatNSerie.*, Almacen.NomAlmacen as Almacen, TipEstadoNSerie.desTipEstadoNSerie as 'Estado NSerie' FROM MatNSerie LEFT OUTER JOIN   " & _
                        " TipEstadoNSerie ON MatNSerie.idTipEstadoNSerie = TipEstadoNSerie.idTipEstadoNSerie LEFT OUTER JOIN   " & _
                        " Almacen ON MatNSerie.idAlmacen = Almacen.idAlmacen WHERE MatNSerie.idMaterial=" & idMat & " AND MatNSerie.idTipEstadoNSerie=2"
            End If
            SQLGenerarAlVenta = SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLGenerarAlVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
#End Region

#Region "ACCIONES NSERIE"
    ''' <summary>
    ''' Acción de añadir un material nuevo referenciado al material, estado disponible es decir estado false, sin Almacén.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub accionADDNSerie()
        Dim DT2 As New DataTable, NSerieADD As String
        Try
            'Añadir nuevo
            'Script para enlazar en alcompralinNSerie o en regulación
            NSerieADD = Replace(TxtNSerieAdd.Text, "'", "-")

            ' Apostrophes in the typed serial become hyphens before this lookup and the insert,
            ' while the retire and associate lookups double them instead. A serial typed as AB'1
            ' is stored as AB-1, and typing AB'1 in those other boxes will not find it.
            DT2 = negficha.EjecutarSelect("SELECT * FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND NSERIE='" & NSerieADD & "'", NEGGeneral.General.tipoAcceso.SinFiguras)
            If DT2.Rows.Count > 0 Then
                MessageBox.Show("El NSerie: " & NSerieADD & " ya existe para este material.", "Asignación NSerie Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If NSerieADD <> "" Then
                ' The new id goes into the idMatNSerie field rather than a local because
                ' addAlCompraLinNSerie reads it afterwards. The link insert must therefore come
                ' after this insert.
                idMatNSerie = negficha.CalcularIdMaximo("MatNSerie", NEGGeneral.General.tipoAcceso.SinFiguras)
                negficha.EjecutarSQL("INSERT INTO MatNSerie (idMatNSerie, idMaterial, idAlmacen, NSerie, idTipEstadoNSerie) VALUES(" & idMatNSerie & ", " & idMat & ", " & idAlm & ", '" & NSerieADD & "', 0) ", NEGGeneral.General.tipoAcceso.SinFiguras)
                TxtNSerieAdd.Text = ""
                'Añadido a la cantidad asociada
                TxtCAsignada.Text = CInt(TxtCAsignada.Text) + 1
                'Cantidad de Diferencias
                TxtCDiferencia.Text = CInt(TxtCAAsignar.Text) - CInt(TxtCAsignada.Text)
                cargarGridReg()
                If CInt(TxtCDiferencia.Text) > 0 Then
                    TxtNSerieAdd.Focus()
                ElseIf CInt(TxtCDiferencia.Text) < 0 Then
                    TxtNSerieDel.Focus()
                Else
                    TBtnAceptar.Focus()
                End If
                Select Case ORIGEN
                    Case "GENERARALCOMPRA"
                        addAlCompraLinNSerie()
                    Case "ALCOMPRA"
                        addAlCompraLinNSerie()
                        ' In ALCOMPRA the default grid lists only serials already linked to idACL.
                        ' The new serial appears only once addAlCompraLinNSerie has inserted its
                        ' link, hence the second reload.
                        cargarGridReg()
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "accionADDNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Script de Inserción en la 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub addAlCompraLinNSerie()
        Dim idNSL As Integer, SQL As String
        Try
            idNSL = negficha.CalcularIdMaximo("ALCompraLinNSerie", NEGGeneral.General.tipoAcceso.SinFiguras)
            Select Case ORIGEN
                Case "GENERARALCOMPRA"
                    ' Purchase-order generation links through idPedCompraLin and leaves
                    ' idAlCompraLin unset, while edit mode links through idAlCompraLin. Each link
                    ' carries Cantidad 1. Other modes build no SQL and insert nothing.
                    SQL = "INSERT INTO ALCompraLinNSerie (idALCompraLinNSerie, idMatNSerie, Cantidad, idPedCompraLin) VALUES(" & idNSL & ", " & idMatNSerie & ", 1, " & idPCL & ") "
                Case "ALCOMPRA"
                    SQL = "INSERT INTO ALCompraLinNSerie (idALCompraLinNSerie, idAlCompraLin, idMatNSerie, Cantidad) VALUES(" & idNSL & ", " & idACL & ", " & idMatNSerie & ", 1) "
            End Select
            If SQL <> Nothing Then
                negficha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.SinFiguras)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "addAlCompraLinNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "ACCIONES BAJA NSERIE"

    Private Sub BtnDelNSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelNSerie.Click
        Dim SQL As String
        Try
            Select Case ORIGEN
                Case "DAR_DE_BAJA"
                    ' Retire mode lists state-0 serials from every warehouse, with the warehouse
                    ' name, because it has no warehouse id. The other modes restrict the list to
                    ' idAlm.
                    SQL = "SELECT idMATNSERIE, NSerie, NomAlmacen as 'Almacén' FROM MATNSERIE LEFT OUTER JOIN ALMACEN ON MATNSERIE.IDALMACEN=ALMACEN.IDALMACEN WHERE IDTIPESTADONSERIE=0 AND idMaterial=" & idMat
                Case Else
                    SQL = "SELECT idMATNSERIE, NSerie FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND IDTIPESTADONSERIE=0 AND idAlmacen=" & idAlm
            End Select

            Dim ObjBuscarNSerie As New PREHerramientaBuscarAG.frmBuscar _
            (PREHerramientaBuscarAG.frmBuscar.TipoCarga.SQLDirecto, SQL, "NSeries Disponibles", "MATNSERIE")
            ObjBuscarNSerie.ShowDialog(Me)
            If Not IsNothing(ObjBuscarNSerie.FilaADevolver) Then
                ' Item(1) is the second column, NSerie, in both SELECTs above, so idMATNSERIE must
                ' stay first and NSerie second.
                TxtNSerieDel.Text = ObjBuscarNSerie.FilaADevolver.Item(1).ToString
                accionBajaNSerie()
            Else
                MessageBox.Show("No hay NSeries disponibles de este material, para dar de baja.", "Dar de Baja NSerie Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDelNSerie_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub accionBajaNSerie()
        Dim DT2 As New DataTable, NSerieDEL As String
        Dim DT3 As New DataTable
        Try
            'Dar de baja
            'Script para enlazar en alcompralinNSerie o en regulación
            NSerieDEL = TxtNSerieDel.Text
            If NSerieDEL <> "" Then
                DT2 = negficha.EjecutarSelect("SELECT * FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND NSERIE='" & Replace(NSerieDEL, "'", "''") & "' AND IDTIPESTADONSERIE<>2", NEGGeneral.General.tipoAcceso.SinFiguras)
                If DT2.Rows.Count > 0 Then
                    ' The update matches on serial text and material only. Every row with that
                    ' text, in any warehouse and in state 0 or 1, moves to state 2. The assigned
                    ' count then drops by one whatever the serial's warehouse or line.
                    negficha.EjecutarSQL("UPDATE MATNSERIE SET IDTIPESTADONSERIE=2 WHERE NSERIE='" & Replace(NSerieDEL, "'", "''") & "' AND IDMATERIAL=" & idMat, NEGGeneral.General.tipoAcceso.SinFiguras)
                    ' Only the purchase-note and work-order modes mark the line's link row with
                    ' CANTIDAD=0, and the link itself is kept. Other modes change only the
                    ' serial's state.
                    Select Case ORIGEN
                        Case "ALCOMPRA"
                            'Actualizo las líneas y excluyo la entrada de cantidad.
                            negficha.EjecutarSQL("UPDATE ALCOMPRALINNSERIE SET CANTIDAD=0 WHERE IDMATNSERIE=" & DT2.Rows(0).Item("IDMATNSERIE") & " AND IDALCOMPRALIN=" & idACL, NEGGeneral.General.tipoAcceso.SinFiguras)
                        Case "ORDENTRABAJO"
                            negficha.EjecutarSQL("UPDATE ALVENTALINNSERIE SET CANTIDAD=0 WHERE IDMATNSERIE=" & DT2.Rows(0).Item("IDMATNSERIE") & " AND IDORDENTRABAJOLIN=" & idOTL, NEGGeneral.General.tipoAcceso.SinFiguras)
                    End Select
                    TxtNSerieDel.Text = ""
                    ' Example: with 3 to assign and 4 assigned, the difference is -1. After one
                    ' retire the assigned count is 3 and focus moves to Aceptar.
                    TxtCAsignada.Text = CInt(TxtCAsignada.Text) - 1
                    'Cantidad de Diferencias
                    TxtCDiferencia.Text = CInt(TxtCAAsignar.Text) - CInt(TxtCAsignada.Text)
                    cargarGridReg()
                    If CInt(TxtCDiferencia.Text) > 0 Then
                        TxtNSerieAdd.Focus()
                    ElseIf CInt(TxtCDiferencia.Text) < 0 Then
                        TxtNSerieDel.Focus()
                    Else
                        TBtnAceptar.Focus()
                    End If

                    'Me mantengo en el ciclo del NSerie
                Else
                    ' This second lookup only chooses the message: already retired or not found.
                    DT3 = negficha.EjecutarSelect("SELECT * FROM MATNSERIE WHERE IDMATERIAL=" & idMat & " AND NSERIE='" & Replace(NSerieDEL, "'", "''") & "' AND IDTIPESTADONSERIE=2", NEGGeneral.General.tipoAcceso.SinFiguras)
                    If DT3.Rows.Count > 0 Then
                        MessageBox.Show("El NSerie: " & NSerieDEL & " ya estaba dado de baja, para este material.", "Dar de Baja NSerie Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("El NSerie: " & NSerieDEL & " no existe para este material.", "Dar de Baja NSerie Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "accionBajaNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "ACCIONES ASOCIAR NSERIE"
    Private Sub BtnAsociarNSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAsociarNSerie.Click
        Dim SQL As String
        Try
            Select Case ORIGEN
                Case "ORDENTRABAJO", "GENERARALVENTA", "ALVENTA"
                    SQL = "SELECT idMATNSERIE, NSerie, NomAlmacen as 'Almacen' FROM MATNSERIE LEFT OUTER JOIN ALMACEN ON MATNSERIE.IDALMACEN=ALMACEN.IDALMACEN WHERE IDTIPESTADONSERIE=0 AND idMaterial=" & idMat & " ORDER BY Almacen "
                    Dim ObjBuscarNSerie As New PREHerramientaBuscarAG.frmBuscar _
                    (PREHerramientaBuscarAG.frmBuscar.TipoCarga.SQLDirecto, SQL, "NSeries Disponibles", "MATNSERIE")
                    ObjBuscarNSerie.ShowDialog(Me)
                    If Not IsNothing(ObjBuscarNSerie.FilaADevolver) Then
                        Dim idNSerie As Integer
                        ' Item(0) is idMATNSERIE and Item(1) is NSerie, following the SELECT
                        ' order.
                        idNSerie = CInt(ObjBuscarNSerie.FilaADevolver.Item(0).ToString)
                        TxtNSerieAsociar.Text = ObjBuscarNSerie.FilaADevolver.Item(1).ToString
                        accionAsociarNSerie(idNSerie)
                    Else
                        MessageBox.Show("No hay NSeries disponibles de este material.", "Asignación de NSerie Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Case Else
                    MessageBox.Show("Busqueda valida para los procesos: " & vbCrLf & " · Orden de Trabajo " & vbCrLf & " · Generación de Albaranes de Venta", "Busqueda no valida", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnAsociarNSerie_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub accionAsociarNSerie(ByVal idNSerie As Integer)
        Dim idALNS As Integer
        Try
            idALNS = negficha.CalcularIdMaximo("ALVENTALINNSERIE", NEGGeneral.General.tipoAcceso.SinFiguras)
            Select Case ORIGEN
                Case "ORDENTRABAJO"
                    ' Each link row sets exactly one of idAlVentaLin, idPedVentaLin or
                    ' idOrdenTrabajoLin and leaves the other two NULL. The count and sold-view
                    ' queries join on that column.
                    negficha.EjecutarSQL("INSERT INTO ALVENTALINNSERIE (idAlVentaLinNserie, idAlVentaLin, idMatNserie, Cantidad, idPedVentaLin, idOrdenTrabajoLin) VALUES (" & idALNS & ", NULL, " & idNSerie & ", 1, NULL, " & idOTL & ") ", NEGGeneral.General.tipoAcceso.SinFiguras)
                Case "GENERARALVENTA"
                    negficha.EjecutarSQL("INSERT INTO ALVENTALINNSERIE (idAlVentaLinNserie, idAlVentaLin, idMatNserie, Cantidad, idPedVentaLin, idOrdenTrabajoLin) VALUES (" & idALNS & ", NULL, " & idNSerie & ", 1, " & idPVL & ", NULL) ", NEGGeneral.General.tipoAcceso.SinFiguras)
                Case "ALVENTA"
                    negficha.EjecutarSQL("INSERT INTO ALVENTALINNSERIE (idAlVentaLinNserie, idAlVentaLin, idMatNserie, Cantidad, idPedVentaLin, idOrdenTrabajoLin) VALUES (" & idALNS & ", " & idAVL & ", " & idNSerie & ", 1,  NULL, NULL) ", NEGGeneral.General.tipoAcceso.SinFiguras)
            End Select

            ' Moving the serial to state 1 takes it out of the state-0 lists the picker and the
            ' available view read.
            negficha.EjecutarSQL("UPDATE MatNSerie SET IDTIPESTADONSERIE=1 WHERE idMatNserie=" & idNSerie, NEGGeneral.General.tipoAcceso.SinFiguras)

            TxtNSerieAsociar.Text = ""
            'Añadido a la cantidad asociada
            TxtCAsignada.Text = CInt(TxtCAsignada.Text) + 1
            'Cantidad de Diferencias
            TxtCDiferencia.Text = CInt(TxtCAAsignar.Text) - CInt(TxtCAsignada.Text)
            cargarGridReg()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "accionAsociarNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "TABLAS TEMPORALES"
    ''' <summary>
    ''' Tabla temporal que gestiona la cantidad de NSerie que se asocia a una linea
    ''' </summary>
    ''' <remarks>Administra la Tabla TMPaddCAsignar y la genera en caso de no existir</remarks>
    Private Sub TMPaddCAsignar()
        Try
            Dim dtu As New DataTable
            ' The table is created on first use when sysobjects has no object by that name. It has
            ' a single nullable int column.
            dtu = negficha.EjecutarSelect("SELECT name FROM sysobjects WHERE (name = N'TMPaddCAsignar') ", NEGGeneral.General.tipoAcceso.SinFiguras)
            If dtu.Rows.Count <= 0 Then
                negficha.EjecutarSQL("CREATE TABLE [dbo].[TMPaddCAsignar] ([CantidadValida] [int] NULL ) ON [PRIMARY]", NEGGeneral.General.tipoAcceso.SinFiguras)
            End If
            ' This is a regular dbo table, not a # temporary table, so every connection to the
            ' database reads the same rows. Each call empties it and writes one row.
            negficha.EjecutarSQL("DELETE FROM TMPaddCAsignar ", NEGGeneral.General.tipoAcceso.SinFiguras)
            ' The value written is the quantity to assign. On Aceptar it equals the assigned count
            ' because the difference is 0.
            negficha.EjecutarSQL("INSERT INTO TMPaddCAsignar (CantidadValida) VALUES(" & CInt(TxtCAAsignar.Text) & ")", NEGGeneral.General.tipoAcceso.SinFiguras)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TMPaddCAsignar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "COLOREAR LINEAS"

    Private Sub BtnColorear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnColorear.Click
        Try
            ColorearLineas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnColorear_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub ColorearLineas()
        Dim fila As Integer, Formato As DevExpress.XtraGrid.StyleFormatCondition

        Try
            For fila = 0 To GV.RowCount - 1
                Formato = New DevExpress.XtraGrid.StyleFormatCondition()
                ' Each call adds one condition per grid row, keyed by that row's state, and none
                ' are removed here. Rows with the same state get identical conditions, and every
                ' click adds more.
                GV.FormatConditions.Add(Formato)
                Formato.Column = GV.Columns("idTipEstadoNSerie")
                Formato.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal

                Formato.Value1 = GV.GetRowCellValue(fila, "idTipEstadoNSerie")

                If GV.GetRowCellValue(fila, "idTipEstadoNSerie") = 0 Then
                    Formato.Appearance.BackColor = Color.GreenYellow
                    Formato.Appearance.BackColor = Color.Green
                    Formato.Appearance.ForeColor = Color.Yellow
                End If

                If GV.GetRowCellValue(fila, "idTipEstadoNSerie") = 1 Then
                    Formato.Appearance.BackColor = Color.DodgerBlue
                    Formato.Appearance.BackColor = Color.CornflowerBlue
                    Formato.Appearance.ForeColor = Color.FloralWhite
                End If

                If GV.GetRowCellValue(fila, "idTipEstadoNSerie") = 2 Then
                    Formato.Appearance.BackColor = Color.Silver
                    Formato.Appearance.BackColor = Color.Gainsboro
                    Formato.Appearance.ForeColor = Color.SlateGray
                End If

                Formato.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
                ' ApplyToRow paints the whole row; without it only the hidden state column would
                ' change.
                Formato.ApplyToRow = True
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ColorearLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class
