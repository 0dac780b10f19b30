''' <summary>
''' Records a collection against one GstCobro row and, when part of the amount is left, splits that
''' remainder into a new row. Load reads the row into dtCobro, fills the two combos and computes the
''' remainder, which sets generarNuevoCobro through the TextChanged handler. The Cobrar button looks
''' up the 'COBRADO' situation id, updates the current row and then, if the flag is set, inserts a
''' new row. That row copies dtCobro and takes the remainder, the chosen method and state, and the
''' new due date. The form must have loaded its row before crearCobroNuevo runs.
''' </summary>
Public Class FrmCobrar
    ''' <summary>
    ''' Key passed to the constructor. The select and both updates use it, but crearCobroNuevo hides
    ''' it behind a local of the same name.
    ''' </summary>
    Dim idGstCobro As Integer
    Dim ngSQL As New NEGFichas.General
    ''' <summary>
    ''' Only TxtImporteNuevo_TextChanged writes this flag. TBtnCobrar_Click and cobrarCobroActual
    ''' read it.
    ''' </summary>
    Dim generarNuevoCobro As Boolean
    ''' <summary>
    ''' Holds the row from cargarInfoCobro. crearCobroNuevo reads Rows(0) of it directly.
    ''' </summary>
    Dim dtCobro As New DataTable

    Public Sub New(ByVal pidGstCobro As Integer)
        InitializeComponent()
        idGstCobro = pidGstCobro
    End Sub

    Private Sub FrmCobrar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarInfoCobro()
        cargarCombos()
        ' Must run after cargarInfoCobro fills TxtImporteCobro. Assigning the text raises
        ' TextChanged, so the flag is set before the user does anything.
        TxtImporteNuevo.Text = CDbl(TxtImporteCobro.Text) - CDbl(TxtImporteACobrar.Text)
    End Sub

    Private Sub cargarInfoCobro()
        ' All columns are selected because crearCobroNuevo later copies ids, names and amounts
        ' from this row.
        dtCobro = ngSQL.EjecutarSelect("SELECT * FROM GstCobro WHERE idGstCobro=" & idGstCobro, NEGGeneral.General.tipoAcceso.SqlServer)

        ' If no row matches, the text boxes and date picker keep their designer values.
        If dtCobro.Rows.Count > 0 Then
            TxtNFactura.Text = dtCobro.Rows(0).Item("NumFactura").ToString
            DTPFechaFactura.Value = dtCobro.Rows(0).Item("FechaFactura")
            TxtImpTotalFactura.Text = dtCobro.Rows(0).Item("ImporteFactura").ToString
            TxtCliente.Text = dtCobro.Rows(0).Item("RazonSocial").ToString
            TxtImporteCobro.Text = dtCobro.Rows(0).Item("Importe").ToString
        End If
    End Sub

    Private Sub cargarCombos()
        ' TBtnCobrar_Click treats a cmbFormaPago SelectedValue of 0 as no method chosen.
        ' crearCobroNuevo stores CmbEstado's value as the new row's situation.
        ngSQL.CargarCombo("TipSituacionCobro", "idTipSituacionCobro", "desTipSituacionCobro", 0, CmbEstado, NEGGeneral.General.tipoConsulta.LineaEmpresa, NEGGeneral.General.tipoAcceso.SqlServer)
        ngSQL.CargarCombo("TipFormaPago", "idTipFormaPago", "desTipFormaPago", 0, cmbFormaPago, NEGGeneral.General.tipoConsulta.LineaEmpresa, NEGGeneral.General.tipoAcceso.SqlServer)

    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub TxtImporteACobrar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtImporteACobrar.Validated
        ' Runs when focus leaves the box. Non-numeric input leaves the previous remainder, and so
        ' the flag, unchanged.
        If IsNumeric(TxtImporteACobrar.Text) Then
            TxtImporteNuevo.Text = CDbl(TxtImporteCobro.Text) - CDbl(TxtImporteACobrar.Text)
        End If
    End Sub

    Private Sub TxtImporteNuevo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtImporteNuevo.TextChanged
        ' Text comparison against "0" and a leading minus sign. Nothing new is generated when nothing
        ' remains, more than stored is collected, or nothing is collected, e.g. stored 150 and
        ' collected 100 leaves "50", so a new payment is generated.
        If TxtImporteNuevo.Text = "0" OrElse TxtImporteNuevo.Text.StartsWith("-") Then
            generarNuevoCobro = False
        ElseIf TxtImporteACobrar.Text = "0" Then
            generarNuevoCobro = False
        Else
            generarNuevoCobro = True
        End If
    End Sub

    Private Sub TBtnCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCobrar.Click
        ' A non-numeric amount makes the button do nothing, with no message.
        If Not IsNumeric(TxtImporteACobrar.Text) Then Exit Sub
        Dim dtSit As New DataTable
        ' The situation is found by its description text. Only the first matching row's id is
        ' used.
        dtSit = ngSQL.EjecutarSelect("SELECT * FROM TipSituacionCobro WHERE desTipSituacionCobro='COBRADO'", NEGGeneral.General.tipoAcceso.SqlServer)

        If dtSit.Rows.Count > 0 Then
            Dim idTipSituacionCobro As Integer
            idTipSituacionCobro = dtSit.Rows(0).Item("idTipSituacionCobro")

            ' The current payment is stored only after the payment method check below passes. If
            ' that check fails, the dialog stays open and nothing is saved.
            If generarNuevoCobro Then
                Dim puedoIngresarCobroNuevo As Boolean
                ' Checked only when a new payment will be created. A plain collection needs no
                ' method.
                If cmbFormaPago.SelectedValue = 0 Then
                    MessageBox.Show("Seleccione una forma de pago para el nuevo cobro.", ".:: Forma de pago no valida ::.", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    puedoIngresarCobroNuevo = False
                Else
                    puedoIngresarCobroNuevo = True
                End If
                If puedoIngresarCobroNuevo Then
                    ' The current row is updated before the new row is inserted. If the update
                    ' call throws, no new row is written.
                    cobrarCobroActual(idTipSituacionCobro)
                    crearCobroNuevo()
                    Me.Close()
                End If
            Else
                cobrarCobroActual(idTipSituacionCobro)
                Me.Close()
            End If
        Else
            MessageBox.Show("No existe la situación de cobro: 'COBRADO' necesaria para poder cobrar. Incluyala en Mantenimiento - Auxiliar - Tablas Auxiliares - Situación Cobro.", ".:: No existe 'COBRADO' ::.")
        End If
    End Sub

    Private Sub cobrarCobroActual(ByVal idTipSituacionCobro As Integer)
        ' Importe is overwritten only when the collected amount differs from the stored one and
        ' either a new payment follows or the amount is non-zero. Stored 150 and collected 100
        ' sets Importe to 100. Collected 150 changes only the situation. Collected 200 leaves
        ' "-50", so the flag is false but Importe becomes 200.
        If (generarNuevoCobro OrElse CDbl(TxtImporteACobrar.Text) <> 0) AndAlso CDbl(TxtImporteCobro.Text) <> CDbl(TxtImporteACobrar.Text) Then
            ngSQL.EjecutarSQL("UPDATE GstCobro SET Importe=" & ngSQL.FormatoSql(CDbl(TxtImporteACobrar.Text)) & ", idTipSituacionCobro=" & idTipSituacionCobro & " WHERE idGstCobro=" & idGstCobro, NEGGeneral.General.tipoAcceso.SqlServer)
        Else
            ngSQL.EjecutarSQL("UPDATE GstCobro SET idTipSituacionCobro=" & idTipSituacionCobro & " WHERE idGstCobro=" & idGstCobro, NEGGeneral.General.tipoAcceso.SqlServer)
        End If
    End Sub

    Private Sub crearCobroNuevo()
        ' This local shadows the field, so the INSERT uses the key from CalcularIdMaximo and not
        ' the one being collected.
        Dim idGstCobro As Integer = ngSQL.CalcularIdMaximo("GstCobro", NEGGeneral.General.tipoAcceso.SqlServer)
        Dim idFaVenta As Integer
        Dim idTipFormaPago As Integer
        Dim idCliente As Integer
        Dim idCliBanco As Integer
        Dim idBancoPropio As Integer
        Dim idTipSituacionCobro As Integer
        Dim FechaFactura As DateTime
        Dim FechaVencimiento As DateTime
        Dim Nombre As String
        Dim RazonSocial As String
        Dim BancoCliente As String
        Dim Observaciones As String
        Dim NumFactura As String
        Dim Importe As Double
        Dim ImporteFactura As Double


        ' These values are copied from the loaded row, and CInt needs them to be non-null.
        idFaVenta = CInt(dtCobro.Rows(0).Item("idFaVenta"))
        idTipFormaPago = CInt(cmbFormaPago.SelectedValue)
        idCliente = CInt(dtCobro.Rows(0).Item("idCliente"))
        idCliBanco = CInt(dtCobro.Rows(0).Item("idCliBanco"))
        idBancoPropio = CInt(dtCobro.Rows(0).Item("idBancoPropio"))
        ' The new row gets the state picked in CmbEstado, not 'COBRADO'.
        idTipSituacionCobro = CInt(CmbEstado.SelectedValue)
        FechaFactura = CDate(dtCobro.Rows(0).Item("FechaFactura"))
        FechaVencimiento = DTPFechaNuevoVencimiento.Value
        Nombre = dtCobro.Rows(0).Item("Nombre").ToString
        RazonSocial = dtCobro.Rows(0).Item("RazonSocial").ToString
        BancoCliente = dtCobro.Rows(0).Item("BancoCliente").ToString
        Observaciones = dtCobro.Rows(0).Item("Observaciones").ToString
        NumFactura = dtCobro.Rows(0).Item("NumFactura").ToString
        ' The remainder from the form becomes the new row's amount, e.g. 50 when 100 of 150 is
        ' collected.
        Importe = CDbl(TxtImporteNuevo.Text)
        ImporteFactura = CDbl(dtCobro.Rows(0).Item("ImporteFactura"))


        ' Single quotes in text values are doubled. Dates go in as yyyyMMdd HH:mm:ss text.
        ngSQL.EjecutarSQL("INSERT INTO GstCobro " & _
                          "(idGstCobro, idFaVenta, idTipFormaPago, idCliente, idCliBanco, idBancoPropio, idTipSituacionCobro, FechaFactura, FechaVencimiento, Nombre, RazonSocial, BancoCliente, Observaciones, NumFactura, Importe, ImporteFactura)" & _
                          "VALUES( " & _
                          idGstCobro & ", " & _
                          idFaVenta & ", " & _
                          idTipFormaPago & ", " & _
                          idCliente & ", " & _
                          idCliBanco & ", " & _
                          idBancoPropio & ", " & _
                          idTipSituacionCobro & ", " & _
                          "'" & FechaFactura.ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "', " & _
                          "'" & FechaVencimiento.ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "', " & _
                          "'" & Nombre.Replace("'", "''") & "', " & _
                          "'" & RazonSocial.Replace("'", "''") & "', " & _
                          "'" & BancoCliente.Replace("'", "''") & "', " & _
                          "'" & Observaciones.Replace("'", "''") & "', " & _
                          "'" & NumFactura.Replace("'", "''") & "', " & _
                          " " & ngSQL.FormatoSql(Importe) & ", " & _
                          ngSQL.FormatoSql(ImporteFactura) & " )", NEGGeneral.General.tipoAcceso.SqlServer)
    End Sub
End Class
