' Sets up a point-of-sale form: the load handler fills the lookup combos, binds the grid to an
' empty sale-line query, adds and formats columns, opens a first blank line and, if a shift is
' open, fills in the default seller. GV_InitNewRow gives every new grid line its starting
' discount, quantity and total. Both handlers share ngficha for data access and the grid view GV.
' Columns are addressed by position, so they rely on the column order of cadenaSQL.
Imports EvdeLia.NEGGeneral
Imports EvdeLia.NEGFichas
Imports EvdeLia.PREFormTabla
Imports CLPDialog
Imports EvdeLia.PREEjecutarAccion
Imports EvdeLia.PREHerramientaBuscar
Imports System.Transactions.TransactionScopeOption
Imports System.Drawing.Color
Imports System.Drawing.Printing

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    Protected WithEvents TbtnDevolucion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView

    Private Sub AlVenta_F_TPV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ngficha.CargarCombo("TipIva", "idTipIva", "DesTipIva", 3, cmbTipIva, Global.NEGGeneral.General.tipoConsulta.Normal, Global.NEGGeneral.General.tipoAcceso.Empresa)
            '*** Cargamos los Combos
            ngficha.CargarCombo("TipConceptoPago", "idTipConceptoPago", "DesTipConceptoPago", 0, cmbTipConceptoPago, Global.NEGGeneral.General.tipoConsulta.Normal, Global.NEGGeneral.General.tipoAcceso.Empresa)
            ngficha.CargarCombo("TipConceptoCobro", "idTipConceptoCobro", "DesTipConceptoCobro", 0, cmbTipConceptoCobro, Global.NEGGeneral.General.tipoConsulta.Normal, Global.NEGGeneral.General.tipoAcceso.Empresa)
            ngficha.CargarCombo("TipFormaPagoTPV", "idTipFormaPagoTPV", "DesTipFormaPagoTPV", 0, cmbTipFormaPago, Global.NEGGeneral.General.tipoConsulta.Normal, Global.NEGGeneral.General.tipoAcceso.Empresa)


            ' Rows(0) throws if no configuration field has this internal name; the outer Catch
            ' then shows the message and every later setup step is skipped.
            idCfgCampo = ngficha.EjecutarSelect("SELECT IDCFGCAMPO  FROM CFGCAMPO  WHERE NOMBREINTERNO='opAlVenta_F_TPV'", Global.NEGGeneral.General.tipoAcceso.Configuracion).Rows(0)(0)
            'Ocultamos la pestaña de configuracion
            JTab.TabPages.Item("CONFIGURACION").TabVisible = False
            ''************TPV**********************
            'Ponemos un cadenaSql 
            cadenaSQL = " SELECT     AlVentaLin.idMaterial, Material.CodigoBarra, AlVentaLin.DesLinea, MatAnexo.PrecioVentaIva AS PreUni, AlVentaLin.DescPor, AlVentaLin.Cantidad, AlVentaLin.Total " & _
                      " FROM MatAnexo RIGHT OUTER JOIN " & _
                      "Material ON MatAnexo.idMaterial = Material.idMaterial RIGHT OUTER JOIN " & _
                      " AlVentaLin ON Material.idMaterial = AlVentaLin.idMaterial " & _
                      " WHERE idAlventa= -1"
            ' The condition idAlventa = -1 is meant to return no rows, so the grid gets only the
            ' seven columns in SELECT order: 0 idMaterial, 1 CodigoBarra, 2 DesLinea, 3 PreUni, 4
            ' DescPor, 5 Cantidad, 6 Total.
            GC.DataSource = ngficha.EjecutarSelect(cadenaSQL, Global.NEGGeneral.General.tipoAcceso.Empresa)
            ' Sumamos el total de la columna
            GV.Columns.Item(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' añadimos un boton a nuestro gridview
            colBoton.Caption = "Material"
            colBoton.Name = "colBoton"
            ' The query supplies positions 0 to 6, so the added column lands at position 7, which
            ' the next lines address by number.
            GV.Columns.Add(colBoton)
            ' rellenamos la columna con los botones
            GV.Columns.Item(7).Visible = True
            GV.Columns.Item(7).FieldName = "colBoton"
            GV.Columns.Item(7).SortIndex = 4

            ' The button column is added and set up before AddNewRow, so the first blank line
            ' already shows it.
            crearBoton()
            ' Una linea nueva
            GV.AddNewRow()
            ' Columna foco
            GC.Focus()
            GV.Focus()
            ' BeginInit and EndInit group the edits that follow into a single update of the view.
            ' Total is computed rather than typed, so it is neither editable nor focusable.
            With GV
                .BeginInit()
                'Deshabilitamos la edicion
                .Columns("Total").OptionsColumn.AllowEdit = False
                .Columns("Total").OptionsColumn.AllowFocus = False
                'Formato numericas
                .Columns("Total").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .Columns("Total").DisplayFormat.FormatString = "0.00,#.##"
                'Cambio nombre columnas
                .Columns(0).Caption = "Cod"
                .Columns(0).Width = 50

                .Columns(1).Caption = "Cod. Barras"
                .Columns(1).Width = 50

                .Columns(2).Caption = "Artículo"
                .Columns(2).Width = 450

                .Columns(3).Caption = "Precio"
                .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .Columns(3).DisplayFormat.FormatString = "0.00,#.##"
                .Columns(4).Caption = "Descuento"
                .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .Columns(4).DisplayFormat.FormatString = "0.00,#.##"
                .Columns(4).Width = 80
                .EndInit()
            End With
            'Cambio el tamaño de las filas
            GV.RowHeight = 25

            JTab.TabPages.Item("MOVIMIENTO").TabVisible = False
            'Cargamos los valores de configuración del TPV
            CargarConfiguracionTPV()
            ' hacemos completa la busqueda del vendedor y la tienda predeterminada
            Dim IniciadoTurno As Boolean
            ' The default seller is loaded only when a shift has been started, and only if no
            ' seller is set yet.
            IniciadoTurno = comprobacionTurnoIniciado()
            If IniciadoTurno = True Then
                'Buscamos el vendedor 
                If idPersonal.Text = "" Then
                    Dim dt As DataTable
                    dt = ngficha.EjecutarSelect("SELECT * FROM PERSONAL WHERE PREDETERMINADOTPV=1", Global.NEGGeneral.General.tipoAcceso.Empresa)
                    ' Rows(0) throws if no staff member is flagged PREDETERMINADOTPV. If several
                    ' are flagged, the first row returned is used.
                    idPersonal.Text = dt.Rows(0).Item("IdPersonal")
                    desPersonal.Text = dt.Rows(0).Item("Nombre") & " " & _
                    dt.Rows(0).Item("Apellido1") & " " & dt.Rows(0).Item("Apellido2")
                End If

            Else 'no iniciado turno
                'No se muestra la ventana en este caso
            End If

            'PONEMOS EL TIPO DE IVA DETERMINARLO EN VR DE LA CONFIGURACION DE LA EMPRESA
            Try
            Catch
            End Try


        Catch ex As Exception
            ' Any failure stops the remaining setup, but the form still opens. The message title
            ' names the method where the failure happened.
            MessageBox.Show(ex.Message, "AlVenta_F_TPV_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' sender is typed as Object, so these grid calls are late-bound and resolved at run time.
    ''' </summary>
    Private Sub GV_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GV.InitNewRow
        Try
            'se inicializa el descuento y la cantidad
            sender.SetRowCellValue(sender.FocusedRowHandle, "DescPor", 0)
            sender.SetRowCellValue(sender.FocusedRowHandle, "Cantidad", 1)
            sender.SetRowCellValue(sender.FocusedRowHandle, "ToTal", 0)

            '  no dejaremos continuar si el idMaterial es vacio
            Dim vacio As Object
            ' The material is read from the focused row to check whether a material has been
            ' chosen yet.
            vacio = sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")

            If IsDBNull(vacio) Then
                Exit Sub

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_InitNewRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
