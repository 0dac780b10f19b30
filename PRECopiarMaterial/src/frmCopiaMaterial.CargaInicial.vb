' Builds the material-copy dialog. The constructor records the selected material id and a
' configuration field id, and the Load handler fills the lookup combos and runs the other setup
' steps in a fixed order. A single click handler serves the copy, close and accept buttons,
' telling them apart by control name. Copying asks for confirmation, calls Material_Clonar and
' closes the form. Each step catches its own exceptions and reports them in a message box instead
' of letting them escape.
Imports NEG = NEGGeneralAdvGrid.SQL
Imports NEGGeneral
Imports NEGFichas
Imports NEGGeneralAdvGrid
Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data-access helper through which CargarCombo runs its read-only SELECT queries for the combo
    ''' data sources.
    ''' </summary>
    Dim NGSQL As New NEG
    Dim NGGeneral As New NEGGeneral.General
    Dim NGFicha As New NEGFichas.General

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause of TBtnCerrar_Click can attach to its Click
    ''' event.
    ''' </summary>
    Protected WithEvents TBtnCopMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' Only stores the two ids after building the controls; no data is read until the form's Load
    ''' event.
    ''' </summary>
    Sub New(ByVal pidFilaSeleccionada As Integer, ByVal pidCfgCampo As Integer)
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()

            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
            idMaterialSeleccionado = pidFilaSeleccionada
            idCfgCampo = pidCfgCampo
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Copiar Material - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub FrmCopiaMaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            vez = 0

            ' The steps run in this order. CargarCombo traps its own errors, so a failed query
            ' there is reported and the remaining steps still run.
            CargarCombo()
            Frm_CargarCajas()
            cargarSedes()
            ComprobarParametros()
            CargarProveedor()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Copiar Material - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCopMaterial.Click, TBtnCerrar.Click, TBtnAceptar.Click
        Try
            Dim RespBtnPulsado As Windows.Forms.DialogResult
            ' Upper-casing the control name makes the match independent of how the name is cased.
            ' A sender that is not a KryptonButton makes CType throw, and control lands in the
            ' Catch.
            Select Case CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "TBTNCOPMATERIAL"
                    RespBtnPulsado = MessageBox.Show("¿Estas seguro de que deseas copiar el Material?", "Verificar", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    ' Answering No leaves the form open with nothing copied. On Yes the form
                    ' closes after Material_Clonar returns; if it throws, the Catch shows the
                    ' message and the form stays open.
                    If RespBtnPulsado = Windows.Forms.DialogResult.Yes Then
                        Material_Clonar()
                        Me.Close()
                        Exit Sub
                    Else
                        Exit Sub

                    End If

                ' Both TBtnCerrar and TBtnAceptar land here and simply close the form; the accept
                ' button saves nothing in this handler.
                Case Else

                    Me.Close()
                    Exit Sub
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarCombo()

        ' One Try covers the whole method, so a failure in any query skips every combo bound after
        ' it.
        Try
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            '*                         IVA
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            Iva.ValueMember = "idTipIva"
            Iva.DisplayMember = "desTipIva"
            Iva.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TIPIVA", Grid.tipoAcceso.Leer)
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            '*           Tipo de Tejido
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            cmbtejido.ValueMember = "idTipTejido"
            cmbtejido.DisplayMember = "desTipTejido"
            cmbtejido.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TipTejido", Grid.tipoAcceso.Leer)
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            '*           Composicion
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            cmbComposicion.ValueMember = "IdTipComposicion"
            cmbComposicion.DisplayMember = "desTipComposicion"
            Dim Valor As Integer
            ' The composition list depends on the tejido combo already being bound, so this block
            ' must stay after it. A DBNull selection falls back to 0, which matches only rlTejCom
            ' rows whose idTipTejido is 0.
            If IsDBNull(cmbtejido.SelectedValue) = True Then
                Valor = 0
            Else
                Valor = cmbtejido.SelectedValue
            End If
            ' For example, if the tejido combo's current value is 3, only compositions linked to
            ' tejido 3 through rlTejCom are listed. This method builds the list once and does not
            ' refresh it when the tejido selection changes.
            cmbComposicion.DataSource = NGSQL.EjecutarSelect("SELECT TipComposicion.* FROM rlTejCom LEFT OUTER JOIN TipComposicion ON rlTejCom.idTipComposicion=TipComposicion.idTipcomposicion WHERE rlTejCom.idTipTejido=" & Valor, Grid.tipoAcceso.Leer)

            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            '*           Udad de medida
            '*************************************************************************
            '*************************************************************************
            '*************************************************************************
            cmbUdCompra.ValueMember = "idTipUnidadMedida"
            cmbUdCompra.DisplayMember = "desTipUnidadMedida"
            ' Each of the three unit combos gets the result of its own query call rather than one
            ' shared result.
            cmbUdCompra.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TipUnidadMedida", Grid.tipoAcceso.Leer)

            cmbUdInterna.ValueMember = "idTipUnidadMedida"
            cmbUdInterna.DisplayMember = "desTipUnidadMedida"
            cmbUdInterna.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TipUnidadMedida", Grid.tipoAcceso.Leer)

            cmbUdVenta.ValueMember = "idTipUnidadMedida"
            cmbUdVenta.DisplayMember = "desTipUnidadMedida"
            cmbUdVenta.DataSource = NGSQL.EjecutarSelect("SELECT * FROM TipUnidadMedida", Grid.tipoAcceso.Leer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
