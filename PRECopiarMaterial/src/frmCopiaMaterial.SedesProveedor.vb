' Builds a site-and-warehouse list in the scratch table TMPSedeAlmacen, shows it in the GCSedes
' grid, sets the textile fields by a configuration parameter, and fills the supplier boxes.
' cargarSedes empties or creates the scratch table, reads every site from PBuscar_Sede and gathers
' its active warehouses, locally or from that site's own server after conexionSedes checks it. The
' grid is then bound to the scratch table. Both supplier routines write the pair TxtProveedor_0
' (id) and TxtProveedor_1 (name): BtnProveedor_Click fills it from a search dialog and
' CargarProveedor from the selected material's supplier link.
Imports System.Data.SqlClient
Imports CLPComboBox
Imports CLPCheckBox
Imports CLPLabel
Imports CLPTextBox
Imports NEGGeneralAdvGrid
Imports NEGGeneral
Imports NEGFichas

Partial Public Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

    Private Sub cargarSedes()
        Dim TMP As New DataTable
        ' A hit in sysobjects means the table exists and only its rows are deleted; otherwise it
        ' is created, so each call starts from an empty table. DELETE keeps the identity seed, so
        ' idclave numbering carries on from earlier loads.
        TMP = NGSQL.EjecutarSelect("SELECT * FROM sysobjects WHERE (name = N'TMPSedeAlmacen')", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        If TMP.Rows.Count > 0 Then
            NGSQL.EjecutarSQL("DELETE FROM TMPSedeAlmacen", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Else
            ' Rows for real warehouses get Activo 1; placeholder rows get Activo 0 and idAlmacen
            ' 0. Seleccion is inserted as 0 in every case.
            NGSQL.EjecutarSQL("CREATE TABLE [dbo].[TMPSedeAlmacen] (  " & vbTab & "[idclave] [int] IDENTITY (1, 1) NOT NULL , " & vbTab & "[Seleccion] [bit] NULL , " & vbTab & "[idSede] [int] NULL , " & vbTab & "[Sede] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , " & vbTab & "[idAlmacen] [int] NULL , " & vbTab & "[Almacen] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & vbTab & "[Activo] [bit] NULL ) ON [PRIMARY] ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        End If

        Dim dtSedes As New DataTable
        ' Each row must supply idEmpSede, IP, BBDDDatos, BBDDSeguridad, BBDDLocal and Nombre. With
        ' no rows the grid is left unbound and a message is shown.
        dtSedes = NGSQL.EjecutarSelect("EXEC PBuscar_Sede", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        If dtSedes.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To dtSedes.Rows.Count - 1
                Dim idEmpSede As Integer = dtSedes.Rows(i)("idEmpSede")
                Dim accesoIP As String = dtSedes.Rows(i)("IP").ToString
                Dim BBDD_Datos As String = dtSedes.Rows(i)("BBDDDatos").ToString
                Dim BBDD_Seguridad As String = dtSedes.Rows(i)("BBDDSeguridad").ToString
                Dim DBLocal As Boolean = dtSedes.Rows(i)("BBDDLocal")
                ' Quotes are doubled because the name is pasted inside a quoted SQL literal: Casa
                ' D'Or becomes Casa D''Or.
                Dim nombre As String = dtSedes.Rows(i)("Nombre").ToString.Replace("'", "''")

                Dim TMPhayConexion As Boolean = False
                ' A local site's warehouses come from the same NGSQL connection that holds the
                ' scratch table.
                If DBLocal Then
                    Dim TMPAlmacen As New DataTable
                    TMPAlmacen = NGSQL.EjecutarSelect("SELECT idAlmacen, (isnull(nomAlmacen,'') + ' ' + isnull(descripcion, '')) as desAlmacen FROM Almacen WHERE Activo=1", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    Dim TMPhayDatos As Boolean = False
                    If TMPAlmacen.Rows.Count > 0 Then
                        Dim y As Integer
                        For y = 0 To TMPAlmacen.Rows.Count - 1
                            Dim idAlmacen As Integer = TMPAlmacen.Rows(y)("idAlmacen")
                            Dim nomAlmacen As String = TMPAlmacen.Rows(y)("desAlmacen").ToString.Replace("'", "''")
                            TMPhayDatos = True
                            ' One row per active warehouse, and its description is quote-escaped
                            ' like the site name.
                            NGSQL.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, idalmacen, almacen, activo) VALUES(0, " & idEmpSede & ", '" & nombre & "', " & idAlmacen & ", '" & nomAlmacen & "', 1)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                        Next
                    Else
                        ' A site with no active warehouses still gets one row, so it stays visible
                        ' in the grid.
                        NGSQL.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, idalmacen, almacen, activo) VALUES(0, " & idEmpSede & ", '" & nombre & "', 0, 'NO HAY ALMACENES DEFINIDOS', 0)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    End If
                Else
                    ' The server is probed first, so an unreachable site gets a NO HAY CONEXION
                    ' row instead of a failed query.
                    Dim hayConexion As Boolean = conexionSedes(accesoIP, BBDD_Datos, BBDD_Seguridad)
                    If hayConexion Then    'Accedemos a cada sede
                        Dim TMPAlmacen As New DataTable
                        ' Only the read goes to the remote server; the inserts still go through
                        ' NGSQL, so every site ends up in the one local table.
                        Dim NGRemoto As New NEGFichas.Remoto(accesoIP, BBDD_Datos, BBDD_Seguridad)
                        TMPAlmacen = NGRemoto.EjecutarSelect("SELECT idAlmacen, (isnull(nomAlmacen,'') + ' ' + isnull(descripcion,'')) as desAlmacen FROM Almacen WHERE Activo=1", NEGGeneral.General.tipoAcceso.Normal)
                        Dim TMPhayDatos As Boolean = False
                        If TMPAlmacen.Rows.Count > 0 Then
                            Dim y As Integer
                            For y = 0 To TMPAlmacen.Rows.Count - 1
                                Dim idAlmacen As Integer = TMPAlmacen.Rows(y)("idAlmacen")
                                Dim nomAlmacen As String = TMPAlmacen.Rows(y)("desAlmacen").ToString.Replace("'", "''")
                                TMPhayDatos = True
                                NGSQL.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, idalmacen, almacen, activo) VALUES(0, " & idEmpSede & ", '" & nombre & "', " & idAlmacen & ", '" & nomAlmacen & "', 1)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                            Next
                        Else
                            NGSQL.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, idalmacen, almacen, activo) VALUES(0, " & idEmpSede & ", '" & nombre & "', 0, 'NO HAY ALMACENES DEFINIDOS', 0)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                        End If
                    Else
                        NGSQL.EjecutarSQL("INSERT INTO TMPSedeAlmacen (Seleccion, idsede, sede, idalmacen, almacen, activo) VALUES(0, " & idEmpSede & ", '" & nombre & "', 0, 'NO HAY CONEXION', 0)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    End If
                End If
            Next
            Dim TMPSedeAlmacen As New DataTable
            ' Each site adds at least one row in every branch above, so this is empty only if
            ' PBuscar_Sede returned nothing.
            TMPSedeAlmacen = NGSQL.EjecutarSelect("SELECT * FROM TMPSedeAlmacen", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If TMPSedeAlmacen.Rows.Count > 0 Then
                GCSedes.DataSource = TMPSedeAlmacen
                ' The id columns are hidden, leaving Seleccion, Sede, Almacen and Activo visible.
                GVSedes.Columns("idclave").Visible = False
                GVSedes.Columns("idSede").Visible = False
                GVSedes.Columns("idAlmacen").Visible = False
            End If
        Else
            MessageBox.Show("No hay sedes creadas. Revise la información en Mantenimiento-Empresa-Sedes.", "No existen sedes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only if a connection opens. Only SqlException is caught, so any other error
    ''' reaches the caller. BS goes to ConexionSQLSERVER but is not part of the connection string.
    ''' </summary>
    Private Function conexionSedes(ByVal IP As String, ByVal BBDD As String, ByVal BS As String) As Boolean
        Try
            Dim ConnectionSedes As New SqlClient.SqlConnection
            ' The probe signs in with the program's own database account, as Remoto does.
            Dim acceso As New DATConSQLServer.ConexionSQLSERVER(IP, BBDD, BS)
            ' The catalog is the site's data database (BBDDDatos in cargarSedes).
            ConnectionSedes.ConnectionString = "Server = " & IP & "; initial catalog = " & BBDD & "; user id = " & acceso.UsuBBDD & "; password = " & acceso.PassBBDD
            ConnectionSedes.Open()
            ' The connection is closed at once; it exists only to test that the server is
            ' reachable.
            ConnectionSedes.Close()
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows or hides the textile controls (tejido, composition and related labels, pictures and
    ''' checkboxes) by the cfgParametro rows. Only RefParametro TEXTIL acts, matched
    ''' case-insensitively; if several rows carry it, the last one read wins.
    ''' </summary>
    Private Sub ComprobarParametros()

        Dim dtParametros As New DataTable
        dtParametros = NGSQL.EjecutarSelect("SELECT * FROM cfgParametro", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        If dtParametros.Rows.Count > 0 Then
            For count = 0 To dtParametros.Rows.Count - 1
                Select Case dtParametros.Rows(count)("RefParametro").ToString.ToUpper
                    Case "TEXTIL"       'Ocultamos los campos de TEJIDO y COMPOSICION
                        ' Valor 0 hides the group and any other value shows it.
                        ' RectangleShape5.FillStyle is set only in the hiding branch.
                        If dtParametros.Rows(count)("Valor") = 0 Then   'Es Inmobiliario
                            RectangleShape5.FillStyle = -2
                            RectangleShape15.Visible = False
                            cmbtejido.Visible = False
                            cmbComposicion.Visible = False
                            LabelEx8.Visible = False
                            LabelEx6.Visible = False
                            LabelEx41.Visible = False
                            PictureBox1.Visible = False
                            PictureBox2.Visible = False
                            PictureBox3.Visible = False
                            PictureBox4.Visible = False
                            PictureBox5.Visible = False
                            chkmattalcol_15.Visible = False
                            chkmattalcol_16.Visible = False
                            chkmattalcol_17.Visible = False
                            chkmattalcol_18.Visible = False
                            chkmattalcol_19.Visible = False
                        Else                            'Aparecen los campos
                            RectangleShape15.Visible = True
                            cmbtejido.Visible = True
                            cmbComposicion.Visible = True
                            LabelEx8.Visible = True
                            LabelEx6.Visible = True
                            LabelEx41.Visible = True
                            PictureBox1.Visible = True
                            PictureBox2.Visible = True
                            PictureBox3.Visible = True
                            PictureBox4.Visible = True
                            PictureBox5.Visible = True
                            chkmattalcol_15.Visible = True
                            chkmattalcol_16.Visible = True
                            chkmattalcol_17.Visible = True
                            chkmattalcol_18.Visible = True
                            chkmattalcol_19.Visible = True
                        End If
                End Select
            Next
        End If
    End Sub

    Private Sub BtnProveedor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnProveedor.Click
        Try
            ' The dialog runs the stored procedure PBuscar_Proveedor. The boxes change only when
            ' it hands back a row.
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Store, "PBuscar_Proveedor 0,' '", "Seleccione un proveedor", "Proveedor")
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                ' Column 0 is the supplier id and column 1 the name, the same pairing
                ' CargarProveedor uses.
                TxtProveedor_0.Text = frm.FilaADevolver(0).ToString
                TxtProveedor_1.Text = frm.FilaADevolver(1).ToString
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is freed here.
            frm.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnProveedor_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CargarProveedor()
        Dim dtProveedor As New DataTable
        Try
            ' Reads through NGFicha rather than NGSQL, with idMaterialSeleccionado spliced into
            ' the query. With several linked suppliers only the first row is shown; with none the
            ' boxes keep their text.
            dtProveedor = NGFicha.EjecutarSelect("SELECT * FROM RlMatPro LEFT OUTER JOIN Proveedor ON RlMatPro.idProveedor= Proveedor.idProveedor WHERE idMaterial=" & idMaterialSeleccionado, NEGGeneral.General.tipoAcceso.Normal)
            If dtProveedor.Rows.Count > 0 Then
                TxtProveedor_0.Text = dtProveedor.Rows(0)("idProveedor").ToString
                TxtProveedor_1.Text = dtProveedor.Rows(0)("Nombre").ToString
            End If
        Catch ex As Exception
            ' Errors are reported in a message box, not passed on to the caller.
            MessageBox.Show(ex.Message, "CargarProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
