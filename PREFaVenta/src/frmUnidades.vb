' Converts a material's quantity between units of measure to get the quantity in its sale unit. On
' load, the form reads the material's sale unit and uses it as unit A. Both the A quantity and the
' sale quantity start at the amount passed in. Each time the user picks unit A or B in the lookup
' dialog, comprobarFactor refreshes the A-to-B factor. Calculate turns quantity A into quantity B,
' then relacionUdVenta derives the sale quantity. On accept, a changed sale quantity is stored as
' the single row of TMPCantVenta and the form returns OK.
Imports NEGFichas.General
Imports PREHerramientaBuscarAG

Public Class frmUnidades
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All queries in the form go through this helper against SqlServer.
    ''' </summary>
    Dim negocioFichas As New NEGFichas.General
    Private idMat As Integer
    ''' <summary>
    ''' Original quantity received from the caller, compared with the sale quantity on accept to
    ''' decide whether anything changed.
    ''' </summary>
    Private Cant As Double

    ''' <summary>
    ''' Id of the material's sale unit read on load, or 0 when the material has none.
    ''' </summary>
    Private idUDMed As Integer

    ''' <summary>
    ''' Any exception from InitializeComponent is swallowed, so the fields keep their defaults and
    ''' the form still opens.
    ''' </summary>
    Public Sub New(ByVal idMaterial As Integer, ByVal cantidad As Double)
        MyBase.New()
        Try
            InitializeComponent()
            idMat = idMaterial
            Cant = cantidad
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmUnidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim datos As New DataTable

        Try
            ' Joins the material's unit relations with the unit type table and keeps only the rows
            ' flagged VENTA=1; when several match, only the first row is used.
            datos = negocioFichas.EjecutarSelect("SELECT * FROM RLMATUDMEDIDA LEFT OUTER JOIN TIPUNIDADMEDIDA ON RLMATUDMEDIDA.IDTIPUNIDADMEDIDA=TIPUNIDADMEDIDA.IDTIPUNIDADMEDIDA WHERE IDMATERIAL=" & idMat & " AND VENTA=1 ", NEGGeneral.General.tipoAcceso.SqlServer)
            If datos.Rows.Count > 0 Then
                txtUdA.Text = datos.Rows(0)("DESTIPUNIDADMEDIDA").ToString
                TxtUdVenta.Text = datos.Rows(0)("DESTIPUNIDADMEDIDA").ToString
                ' The sale unit id goes into idUDMed and into TxtidUdA, so unit A starts as the
                ' sale unit and later lookups and factor queries can use its id.
                idUDMed = datos.Rows(0)("idTIPUNIDADMEDIDA")
                TxtidUdA.Text = datos.Rows(0)("idTipUnidadMedida")
            Else
                ' With no sale unit the labels fall back to UD and TxtidUdA stays empty, so
                ' comprobarFactor shows a factor of 0 until unit A is picked.
                txtUdA.Text = "UD"
                TxtUdVenta.Text = "UD"
                idUDMed = 0
            End If
            ' Both quantities start equal to Cant, so accepting without calculating closes with no
            ' prompt.
            txtCantA.Text = Cant
            TxtCantVenta.Text = Cant
        Catch ex As Exception
            Call MessageBox.Show(ex.Message(), "frmUnidades_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Picks unit A. When unit B is still empty, every unit is listed; otherwise unit B's id is
    ''' excluded so that A and B differ.
    ''' </summary>
    Private Sub BtnBuscarUnidadesOrigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarUnidadesOrigen.Click
        Try
            Dim buscarArticulos As PREHerramientaBuscarAG.frmBuscar

            If txtUdB.Text = "" Then
                buscarArticulos = New PREHerramientaBuscarAG.frmBuscar(frmBuscar.TipoCarga.CargaEnModoLista, "SELECT * FROM TIPUNIDADMEDIDA ", "BUSCAR UNIDAD DE MEDIDA", "TIPUNIDADMEDIDA")
                buscarArticulos.ShowDialog(Me)
                If Not IsNothing(buscarArticulos.FilaADevolver) Then
                    TxtidUdA.Text = buscarArticulos.FilaADevolver(0).ToString
                    txtUdA.Text = buscarArticulos.FilaADevolver(1).ToString
                End If

            Else
                ' The text is converted for comparison with the integer; when it equals idUDMed
                ' that value is also unit B's id, so both branches exclude unit B.
                If txtidUdB.Text = idUDMed Then
                    buscarArticulos = New PREHerramientaBuscarAG.frmBuscar(frmBuscar.TipoCarga.CargaEnModoLista, "SELECT * FROM TIPUNIDADMEDIDA WHERE idTipUnidadMedida <>" & idUDMed, "BUSCAR UNIDAD DE MEDIDA", "TIPUNIDADMEDIDA")
                    buscarArticulos.ShowDialog(Me)
                    If Not IsNothing(buscarArticulos.FilaADevolver) Then
                        TxtidUdA.Text = buscarArticulos.FilaADevolver(0).ToString
                        txtUdA.Text = buscarArticulos.FilaADevolver(1).ToString
                    End If
                Else
                    buscarArticulos = New PREHerramientaBuscarAG.frmBuscar(frmBuscar.TipoCarga.CargaEnModoLista, "SELECT * FROM TIPUNIDADMEDIDA WHERE idTipUnidadMedida <>" & CInt(txtidUdB.Text), "BUSCAR UNIDAD DE MEDIDA", "TIPUNIDADMEDIDA")
                    buscarArticulos.ShowDialog(Me)
                    If Not IsNothing(buscarArticulos.FilaADevolver) Then
                        TxtidUdA.Text = buscarArticulos.FilaADevolver(0).ToString
                        txtUdA.Text = buscarArticulos.FilaADevolver(1).ToString
                    End If
                End If
                ' Runs even when the dialog is closed without a choice, recomputing the factor
                ' from whatever ids the boxes hold.
                comprobarFactor()
            End If
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "BtnBuscarUnidadesOrigen_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Picks unit B, excluding unit A's id when it is known; the factor is recomputed only when a
    ''' row is returned.
    ''' </summary>
    Private Sub BtnBuscarUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarUnidades.Click
        Try
            Dim buscarArticulos As PREHerramientaBuscarAG.frmBuscar
            If Not TxtidUdA.Text = "" Then
                buscarArticulos = New PREHerramientaBuscarAG.frmBuscar(frmBuscar.TipoCarga.CargaEnModoLista, "SELECT * FROM TIPUNIDADMEDIDA WHERE idTipUnidadMedida <>" & CInt(TxtidUdA.Text), "BUSCAR UNIDAD DE MEDIDA", "TIPUNIDADMEDIDA")
            Else
                buscarArticulos = New PREHerramientaBuscarAG.frmBuscar(frmBuscar.TipoCarga.CargaEnModoLista, "SELECT * FROM TIPUNIDADMEDIDA ", "BUSCAR UNIDAD DE MEDIDA", "TIPUNIDADMEDIDA")
            End If

            buscarArticulos.ShowDialog(Me)
            If Not IsNothing(buscarArticulos.FilaADevolver) Then
                txtidUdB.Text = buscarArticulos.FilaADevolver(0).ToString
                txtUdB.Text = buscarArticulos.FilaADevolver(1).ToString
                comprobarFactor()
            End If

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "BtnBuscarUnidades_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the factor that converts a quantity in unit A into unit B. A row stored as A-to-B is
    ''' used as is; otherwise a row stored as B-to-A is inverted. If either id is empty or no row
    ''' exists, the factor is 0. Example: only a B-to-A row with Factor 12 exists, so the factor
    ''' shown is 1/12 ≈ 0.0833.
    ''' </summary>
    Private Sub comprobarFactor()
        Dim datos As New DataTable
        Try
            If txtidUdB.Text <> "" And TxtidUdA.Text <> "" Then
                ' MatUdMedidaAB is matched only by the unit pair, not by material. In a row,
                ' idTipUniMedA is the source unit and idTipUniMedB the target unit.
                datos = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedB=" & CInt(txtidUdB.Text) & " and idTipUniMedA=" & CInt(TxtidUdA.Text), NEGGeneral.General.tipoAcceso.SqlServer)
                If datos.Rows.Count > 0 Then
                    txtFactor.Text = datos.Rows(0)("Factor")

                Else
                    datos = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedB=" & CInt(TxtidUdA.Text) & " and idTipUniMedA=" & CInt(txtidUdB.Text), NEGGeneral.General.tipoAcceso.SqlServer)
                    If datos.Rows.Count > 0 Then
                        ' This row converts B into A, so its reciprocal gives A into B.
                        txtFactor.Text = (1 / CDbl(datos.Rows(0)("Factor"))).ToString
                    Else
                        txtFactor.Text = 0
                    End If
                End If
            Else
                txtFactor.Text = 0
            End If

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "comprobarFactor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Quantity B = quantity A × factor; an empty factor is treated as 0, giving B = 0. Example: A
    ''' = 5 and factor 12 give B = 60. Non-numeric text raises a conversion error, shown in the
    ''' message box.
    ''' </summary>
    Private Sub BtnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalcular.Click
        Dim cantA As Double
        Dim factor As Double

        Try
            cantA = txtCantA.Text

            If txtFactor.Text = "" Then
                txtFactor.Text = 0
                factor = 0
            Else
                factor = txtFactor.Text
            End If

            Dim result As Double = cantA * factor
            txtCantB.Text = result.ToString
            ' The sale quantity is refreshed only after quantity B has been written, because
            ' relacionUdVenta may read it.
            relacionUdVenta()
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "BtnCalcular_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Derives the sale quantity. If only A is the sale unit, A's quantity is used; if only B is,
    ''' B's quantity; if both are, A's. Otherwise four factor rows are tried in order: B to sale
    ''' (multiply), sale to B (divide), A to sale (multiply), sale to A (divide). Example: B = 3
    ''' with a B-to-sale Factor of 10 gives 30.
    ''' </summary>
    Private Sub relacionUdVenta()
        Dim datos As New DataTable
        Try
            ' The sale unit is found by its description text, with quotes doubled; if several
            ' units share that description, the first id is used.
            datos = negocioFichas.EjecutarSelect("SELECT * FROM TipUnidadMedida WHERE desTipUnidadMedida='" & Replace(TxtUdVenta.Text, "'", "''") & "' ", NEGGeneral.General.tipoAcceso.SqlServer)
            If datos.Rows.Count > 0 Then
                Dim idVenta As Integer = datos.Rows(0)("idTipUnidadMedida")
                ' These matches compare descriptions, not ids.
                If txtUdA.Text = TxtUdVenta.Text And txtUdB.Text <> TxtUdVenta.Text Then
                    TxtCantVenta.Text = txtCantA.Text
                ElseIf txtUdB.Text = TxtUdVenta.Text And txtUdA.Text <> TxtUdVenta.Text Then
                    TxtCantVenta.Text = txtCantB.Text
                ElseIf txtUdB.Text = TxtUdVenta.Text And txtUdA.Text = TxtUdVenta.Text Then
                    TxtCantVenta.Text = txtCantA.Text
                Else
                    Dim datosFactor As New DataTable
                    ' Here a row's Factor multiplies a quantity in its idTipUniMedA unit to give
                    ' its idTipUniMedB unit, the same direction comprobarFactor uses.
                    datosFactor = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedA=" & CInt(txtidUdB.Text) & " AND idTipUniMedB=" & idVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                    If datosFactor.Rows.Count > 0 Then
                        Dim fact As Double = datosFactor.Rows(0)("Factor")
                        TxtCantVenta.Text = txtCantB.Text * fact
                    Else
                        Dim datosFactor2 As New DataTable
                        datosFactor2 = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedB=" & CInt(txtidUdB.Text) & " AND idTipUniMedA=" & idVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                        If datosFactor2.Rows.Count > 0 Then
                            Dim fact As Double = datosFactor2.Rows(0)("Factor")
                            TxtCantVenta.Text = txtCantB.Text / fact
                        Else
                            Dim datosFactor3 As New DataTable
                            datosFactor3 = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedA=" & CInt(TxtidUdA.Text) & " AND idTipUniMedB=" & idVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                            If datosFactor3.Rows.Count > 0 Then
                                Dim fact As Double = datosFactor3.Rows(0)("Factor")
                                TxtCantVenta.Text = txtCantA.Text * fact
                            Else
                                Dim datosFactor4 As New DataTable
                                datosFactor4 = negocioFichas.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idTipUniMedB=" & CInt(TxtidUdA.Text) & " AND idTipUniMedA=" & idVenta, NEGGeneral.General.tipoAcceso.SqlServer)
                                If datosFactor4.Rows.Count > 0 Then
                                    Dim fact As Double = datosFactor4.Rows(0)("Factor")
                                    TxtCantVenta.Text = txtCantA.Text / fact
                                Else
                                    ' When no route reaches the sale unit, TxtCantVenta keeps its
                                    ' previous value.
                                    MessageBox.Show("La cantidad de venta no variará. Ninguna de las dos unidades tiene factor relacionado con la unidad de venta. ", ":: Otras Unidades ::", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Reached when no unit type has the sale unit's description, for example the UD
                ' fallback when no such unit is stored.
                MessageBox.Show("La unidad de venta asignada a este material no existe. " & vbCrLf & "Compruebe que no haya sido eliminado.", ":: Unidad no valida ::", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "relacionUdVenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' An unchanged sale quantity closes the form without setting DialogResult. A changed quantity
    ''' asks the user: Yes stores it and returns OK, No just closes. Non-numeric sale text raises a
    ''' conversion error, shown in the message box.
    ''' </summary>
    Private Sub TBtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Try
            If Cant = CDbl(TxtCantVenta.Text) Then
                Me.Close()
            Else
                If MessageBox.Show("La cantidad de la unidad de venta ha variado. ¿Desea que este nuevo valor se refleje en la linea? " & vbCrLf & " · Sí, remplazara la cantidad en la linea recalculando el total." & vbCrLf & " · No, conservará el valor inicial de la cantidad", ":: Cantidad de Venta Modificada ::", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    addCantidadNueva()
                    ' addCantidadNueva catches its own errors, so OK is returned even if storing
                    ' the quantity failed.
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "TBtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Closes without storing anything and without setting DialogResult.
    ''' </summary>
    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes sure TMPCantVenta exists by checking sysobjects. If it exists, its rows are deleted;
    ''' if not, it is created. The sale quantity, formatted by FormatoSql, is then inserted under id
    ''' 0, so the table holds exactly one row after a successful run.
    ''' </summary>
    Private Sub addCantidadNueva()
        Dim exist As New DataTable
        Try
            exist = negocioFichas.EjecutarSelect("SELECT * FROM sysobjects WHERE name='TMPCantVenta' ", NEGGeneral.General.tipoAcceso.SqlServer)
            If exist.Rows.Count > 0 Then
                negocioFichas.EjecutarSQL("DELETE FROM TMPCantVenta ", NEGGeneral.General.tipoAcceso.SqlServer)
            Else
                negocioFichas.EjecutarSQL("CREATE TABLE [dbo].[TMPCantVenta](    [idTMPCantVenta][int] NOT NULL,    [Cantidad][float] NULL ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SqlServer)
            End If
            negocioFichas.EjecutarSQL("INSERT INTO TMPCantVenta (idTMPCantVenta, Cantidad) VALUES (0, " & negocioFichas.FormatoSql(TxtCantVenta.Text) & " ) ", NEGGeneral.General.tipoAcceso.SqlServer)

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "addCantidadNueva", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
