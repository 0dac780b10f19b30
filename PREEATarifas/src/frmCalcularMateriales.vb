' Applies one bulk price and discount change to material rows that the caller selected for a
' tariff, either rewriting existing TarLineas rows or inserting new ones. The constructor stores
' the tariff id, the selected rows and a mode string, and the checkbox and radio handlers decide
' which input group boxes can be edited. Aceptar runs the calculation for the mode. Each
' calculation loops over the rows, works out a final price and discount from the enabled inputs,
' and writes through negficha. Text box contents are converted to Double implicitly inside the
' arithmetic.
#Region "Imports"

Imports NEGFichas.General
Imports NEGGeneral.General
Imports System.Windows.Forms.Application
Imports PREHerramientaBuscarAG
#End Region

Public Class frmCalcularMateriales

#Region "Declaraciones"
    ''' <summary>
    ''' Single data-access object used for every select, execute, number formatting and id lookup in
    ''' the form.
    ''' </summary>
    Private negficha As New NEGFichas.General

    Private idTarifa As Integer
    ''' <summary>
    ''' Holds the caller's selected rows. The modify path reads the columns idMaterial, idTarLineas,
    ''' Precio and Descuento, and the new path reads idMaterial, desMaterial and PrecioVenta.
    ''' </summary>
    Private dtFS As New DataTable
    ''' <summary>
    ''' Matched exactly against "MODIFICAR" or "NUEVO" in TbtnAceptar_Click to choose the
    ''' calculation.
    ''' </summary>
    Private Origen As String
#End Region

#Region "Constructores"

    Public Sub New(ByVal pidTarifa As Integer, ByVal dtFilasSeleccionadas As DataTable, ByVal pOrigen As String)

        Try
            ' Llamada necesaria para el Diseñador de Windows Forms.
            InitializeComponent()
            ' Insertar cualquier inicialización después de la llamada a InitializeComponent().
            idTarifa = pidTarifa
            dtFS = dtFilasSeleccionadas
            Origen = pOrigen

        Catch ex As Exception
            ' If InitializeComponent throws, the message is shown but construction still
            ' completes, and the fields keep their defaults.
            MessageBox.Show(ex.Message, "frmCalcularMateriales - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Botones y CheckBox"


    ''' <summary>
    ''' Adjusting the price and setting a final price exclude each other, so checking this box
    ''' disables the final-price checkbox and its group. Unchecking it re-enables only the checkbox;
    ''' GBPrecioFinal is enabled again by CHKPrecioFinal_CheckedChanged.
    ''' </summary>
    Private Sub ChkADPrecio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkADPrecio.CheckedChanged
        Try
            If ChkADPrecio.Checked = True Then
                CHKPrecioFinal.Enabled = False
                LabelEx6.Enabled = False
                GBPrecioFinal.Enabled = False
                GBADPrecio.Enabled = True
            ElseIf ChkADPrecio.Checked = False Then
                GBADPrecio.Enabled = False
                CHKPrecioFinal.Enabled = True
                LabelEx6.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - ChkADPrecio_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The discount group is editable only while ChkDto is checked, and the calculations read
    ''' TxtDto only in that state.
    ''' </summary>
    Private Sub ChkDto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDto.CheckedChanged
        Try
            If ChkDto.Checked = True Then
                GBDto.Enabled = True
            ElseIf ChkDto.Checked = False Then
                GBDto.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - ChkDto_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ChkADPrecio_CheckedChanged. Unchecking re-enables ChkADPrecio, but GBADPrecio stays
    ''' disabled until ChkADPrecio itself is checked.
    ''' </summary>
    Private Sub CHKPrecioFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHKPrecioFinal.CheckedChanged
        Try
            If CHKPrecioFinal.Checked = True Then
                ChkADPrecio.Enabled = False
                GBADPrecio.Enabled = False
                GBPrecioFinal.Enabled = True
            Else
                ChkADPrecio.Enabled = True
                GBPrecioFinal.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - CHKPrecioFinal_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons raise this handler, and it forces them into opposite states with only the
    ''' matching group enabled. Setting RBPorciento.Checked here can raise the handler again, but
    ''' that pass makes the same assignments, so the state settles.
    ''' </summary>
    Private Sub RBEuro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBEuro.CheckedChanged, RBPorciento.CheckedChanged
        Try
            If RBEuro.Checked = True Then
                GBEuro.Enabled = True
                RBPorciento.Checked = False
                GBPorciento.Enabled = False
            ElseIf RBEuro.Checked = False Then
                GBEuro.Enabled = False
                RBPorciento.Checked = True
                GBPorciento.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - RBEuro_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any other Origen saves nothing. The form closes with OK even when a calculation failed, because
    ''' each calculation shows its own error and returns; Cancelar or closing the window gives Cancel.
    ''' </summary>
    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        Try
            Select Case Origen
                Case "MODIFICAR"
                    CalculosModificar()
                Case "NUEVO"
                    CalculosNuevo()
            End Select

            ' Setting DialogResult on a modal form also closes it.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - TbtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


#Region "Metodos"

    Private Sub CalculosModificar()
        Try
            Dim PrecioF As Double
            Dim Dto As Double
            Dim dtMat As New DataTable
            Dim idMaterial As Integer
            Dim idTarLineas As Integer
            Dim Precio As Double
            Dim PrecioVenta As Double
            Dim x As Integer
            ' Each selected row is updated on its own by idTarLineas. If a later row throws, for
            ' example on non-numeric text, the catch stops the loop, and the rows already updated
            ' stay written.
            For x = 0 To dtFS.Rows.Count - 1
                idMaterial = dtFS.Rows(x)("idMaterial")
                idTarLineas = dtFS.Rows(x)("idTarLineas")
                Precio = dtFS.Rows(x)("Precio")
                Dto = dtFS.Rows(x)("Descuento")
                dtMat = negficha.EjecutarSelect("SELECT MatAnexo.PrecioVenta FROM MatAnexo WHERE MatAnexo.idMaterial=" & idMaterial, NEGGeneral.General.tipoAcceso.SqlServer)

                If dtMat.Rows.Count > 0 Then
                    If Not IsDBNull(dtMat.Rows(0)("PrecioVenta")) Then
                        PrecioVenta = dtMat.Rows(0)("PrecioVenta")
                    Else
                        PrecioVenta = 0
                    End If
                Else
                    PrecioVenta = 0
                End If

                ' Precedence: adjusting the price wins, then the final price, and otherwise the
                ' row keeps its current Precio. Example with Precio 20: a percentage of "10" gives
                ' 20 + 20*10/100 = 22, and an amount of "-5" gives 15.
                If ChkADPrecio.Checked = True Then
                    'AÑADIR/DISMINUIR PRECIO
                    If RBEuro.Checked = True Then
                        'AÑADIR/DISMINUIR PRECIO EURO
                        If txtEuro.Text = "" Then
                            PrecioF = Precio
                        Else
                            ' The String is converted to Double before it is added, so the sum is
                            ' numeric and not a concatenation. Text that cannot be converted
                            ' throws and ends the loop.
                            PrecioF = (Precio + txtEuro.Text)
                        End If
                    Else
                        'AÑADIR/DISMINUIR PRECIO PORCENTAJE
                        If TxtPorciento.Text = "" Then
                            PrecioF = Precio
                        Else
                            PrecioF = (Precio + ((Precio * TxtPorciento.Text) / 100))
                        End If
                    End If
                Else
                    'PRECIO FINAL
                    If CHKPrecioFinal.Checked = True Then
                        If TxtPrecioFinal.Text = "" Then
                            PrecioF = Precio
                        Else
                            PrecioF = TxtPrecioFinal.Text
                        End If
                    Else
                        PrecioF = Precio
                    End If
                End If

                ' When the discount box is unchecked or left empty, the row keeps the Descuento it
                ' already had.
                If ChkDto.Checked = True Then
                    If TxtDto.Text = "" Then
                        Dto = Dto
                    Else
                        Dto = TxtDto.Text
                    End If
                Else
                    Dto = Dto
                End If

                'RESULTADOS PARA UPDATE
                negficha.EjecutarSQL("UPDATE TarLineas SET Precio=" & negficha.FormatoSql(PrecioF) & ", Descuento=" & negficha.FormatoSql(Dto) & " WHERE idTarLineas=" & idTarLineas, NEGGeneral.General.tipoAcceso.SqlServer)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - CalculosModificar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CalculosNuevo()
        Try
            Dim descripcion As String
            Dim Dto As Double
            Dim idMaterial As Integer
            Dim PrecioV As Double
            Dim Incremento As Double
            Dim PrecioF As Double
            Dim x As Integer
            ' The base price here is the selected row's PrecioVenta. The inserted line records
            ' that base price and the amount added, so the increment can be seen beside the final
            ' price.
            For x = 0 To dtFS.Rows.Count - 1
                idMaterial = dtFS.Rows(x)("idMaterial")
                descripcion = dtFS.Rows(x)("desMaterial")
                PrecioV = dtFS.Rows(x)("PrecioVenta")

                If ChkADPrecio.Checked = True Then
                    'AÑADIR/DISMINUIR PRECIO
                    If RBEuro.Checked = True Then
                        'AÑADIR/DISMINUIR PRECIO EURO
                        If txtEuro.Text = "" Then
                            PrecioF = PrecioV
                            Incremento = 0
                        Else
                            PrecioF = (PrecioV + txtEuro.Text)
                            Incremento = txtEuro.Text
                        End If
                    Else
                        'AÑADIR/DISMINUIR PRECIO PORCENTAJE
                        If TxtPorciento.Text = "" Then
                            PrecioF = PrecioV
                            Incremento = 0
                        Else
                            PrecioF = (PrecioV + ((PrecioV * TxtPorciento.Text) / 100))
                            ' The increment is the added amount, not the percentage. Example:
                            ' PrecioV 50 at 8% gives Incremento 4 and PrecioF 54.
                            Incremento = ((PrecioV * TxtPorciento.Text) / 100)
                        End If
                    End If
                Else
                    'PRECIO FINAL
                    If CHKPrecioFinal.Checked = True Then
                        If TxtPrecioFinal.Text = "" Then
                            PrecioF = PrecioV
                        Else
                            ' A fixed final price replaces the base price. This path does not
                            ' assign Incremento.
                            PrecioF = TxtPrecioFinal.Text
                        End If
                    Else
                        PrecioF = PrecioV
                    End If
                End If

                ' A discount is set only when ChkDto is checked, and empty text gives 0.
                If ChkDto.Checked = True Then
                    If TxtDto.Text = "" Then
                        Dto = 0
                    Else
                        Dto = TxtDto.Text
                    End If
                End If
                'INSERTAR ROW
                InsertarNuevoMaterial(idMaterial, descripcion, PrecioF, Dto, PrecioV, Incremento)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmCalcularMateriales - CalculosNuevo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Catches its own errors, so one failed insert shows a message and CalculosNuevo continues
    ''' with the next row.
    ''' </summary>
    Private Sub InsertarNuevoMaterial(ByVal idMaterial As Integer, ByVal descripcion As String, ByVal PrecioF As Double, ByVal Dto As Double, ByVal PrecioV As Double, ByVal Incremento As Double)
        Try
            Dim Resul As Integer
            ' The value from CalcularIdMaximo is used directly as idTarLineas for the new row.
            Resul = negficha.CalcularIdMaximo("TarLineas", NEGGeneral.General.tipoAcceso.SqlServer)

            ' The description has its single quotes doubled so it can sit inside the SQL string
            ' literal. The date is written as yyyyMMdd with the invariant culture, so the text
            ' does not depend on the machine's regional settings. idCntFacturable and idProveedor
            ' are fixed at -1, Opcion is 'RBTNVENTA', and PrecioOpcion receives the base sale
            ' price.
            negficha.EjecutarSQL("INSERT INTO TarLineas (idTarLineas, idTarifa, idMaterial, descripcion, Precio, Descuento, idCntFacturable, DescGenerico, DescProveedor, DescVenta, idProveedor, Opcion, PrecioOpcion, IncrementoOpcion, Fecha, DescuentoProveedor, idPryGestion) VALUES ( " & Resul & ",  " & idTarifa & ",  " & idMaterial & ", '" & Replace(descripcion, "'", "''") & "',  " & negficha.FormatoSql(PrecioF) & ",  " & negficha.FormatoSql(Dto) & ",  -1, 0, 0, 0, -1, 'RBTNVENTA',  " & negficha.FormatoSql(PrecioV) & ",  " & negficha.FormatoSql(Incremento) & ", '" & Today.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', 0, NULL)", NEGGeneral.General.tipoAcceso.SqlServer)

        Catch ex As Exception
            ' The error is reported for this row only and is not rethrown, so the caller's loop
            ' carries on.
            MessageBox.Show(ex.Message, "frmCalcularMateriales - InsertarNuevoMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class
