Public Class frmColor

    'Declaración de variables
    Dim negfichas As New NEGFichas.General

    Private Sub frmColor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargar sedes
        cargarSedes()

    End Sub
    'Función para cargar las sedes
    Private Sub cargarSedes()
        Dim dt As New DataTable

        dt = negfichas.EjecutarSelect("EXEC PBuscar_Sede", NEGGeneral.General.tipoAcceso.sistema)

        If dt.Rows.Count > 0 Then
            GC.DataSource = dt
            ' These columns are only hidden, not removed, because the click handler still reads
            ' IP, BBDDDatos, BBDDSeguridad and BBDDLocal from each row.
            GV.Columns("idEmpSede").Visible = False
            GV.Columns("idEmpresa").Visible = False
            GV.Columns("IP").Visible = False
            GV.Columns("BBDDDatos").Visible = False
            GV.Columns("BBDDSeguridad").Visible = False
            GV.Columns("Central").Visible = False
            GV.Columns("BBDDLocal").Visible = False

            GV.Columns("Nombre").Caption = "Sede"
            GV.Columns("Nombre1").Caption = "Empresa"
            GV.BestFitColumns()
        Else
            MessageBox.Show("No hay sedes creadas. Revise la información en Mantenimiento-Empresa-Sedes.", "No existen sedes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    'Función para cerrar el formulario
    Private Sub BtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub
    'Función para crear el color / tono
    Private Sub BtnAddColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddColor.Click
        Dim DBDDDatos As String
        Dim DBDDSeguridad As String
        Dim vacio As Integer
        ' Only an empty name is rejected. A name of spaces passes.
        If TxtColor.Text = "" Then
            MessageBox.Show("Rellene el nombre del color.", "Color vacío", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim dt As New DataTable
            'Recorremos el grid para ver cuantas sedes hay marcadas
            dt = GC.DataSource
            If dt Is Nothing Then Exit Sub
            ' Seleccion is the tick column and is read from the bound table, not from the view, so
            ' grid sorting does not affect which sites are used.
            For i As Integer = 0 To dt.Rows.Count - 1 Step 1
                'Inserción en las sedes marcadas
                If dt.Rows(i).Item("Seleccion") = True Then
                    Dim IP As String = dt.Rows(i).Item("IP").ToString
                    DBDDDatos = dt.Rows(i).Item("BBDDDatos").ToString
                    DBDDSeguridad = dt.Rows(i).Item("BBDDSeguridad").ToString
                    ' BBDDLocal picks the local or remote branch in crearColor.
                    Dim Local As Boolean = dt.Rows(i).Item("BBDDLocal")
                    Dim Sede As String = dt.Rows(i).Item("Nombre").ToString
                    'Llamada a la función de crear el color o tono
                    crearColor(IP, DBDDDatos, DBDDSeguridad, Local, Sede)
                Else
                    vacio = vacio + 1
                End If
            Next
            ' vacio counts unticked rows, so equality means nothing was ticked and the form stays
            ' open for another try.
            If vacio = dt.Rows.Count Then
                MessageBox.Show("Ha de seleccionar las sedes donde crear el material.", "Sedes no seleccionadas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Me.Close()
            End If
        End If
    End Sub
    'Función para crear color / tono en las sedes seleccionadas
    Private Sub crearColor(ByVal IP As String, ByVal BBDD As String, ByVal BS As String, ByVal Local As Boolean, ByVal Sede As String)
        Dim idMaximo As Integer
        ' Local rows are written through the system access. Remote rows are written only after the
        ' probe succeeds. The next id is calculated in each target database, so the same colour
        ' may get different ids at different sites.
        If Local Then
            'Calcular el siguiente Id
            idMaximo = negfichas.CalcularIdMaximo("tipColor", NEGGeneral.General.tipoAcceso.sistema)
            'Hacer el insert
            negfichas.EjecutarSQL("INSERT INTO TipColor (idTipColor, desTipColor) VALUES(" & idMaximo & ", '" & TxtColor.Text.Replace("'", "''") & "')", NEGGeneral.General.tipoAcceso.sistema)
        Else
            'Comprobar la conexión con la sede
            If conexionSedes(IP, BBDD, BS) Then
                'Llamar al remoto para la conexión con la sede
                Dim remoto As New NEGFichas.Remoto(IP, BBDD, BS)
                'Calcular el siguiente Id
                idMaximo = remoto.CalcularIdMaximo("tipColor", NEGGeneral.General.tipoAcceso.sistema)
                'Hacer el insert
                remoto.EjecutarSQL("INSERT INTO TipColor (idTipColor, desTipColor) VALUES(" & idMaximo & ", '" & TxtColor.Text.Replace("'", "''") & "')", NEGGeneral.General.tipoAcceso.sistema)
            Else
                ' A failed site is only reported. The loop goes on with the other ticked sites and
                ' the form still closes.
                MessageBox.Show("No se ha creado el color en la Sede " & Sede & ".", "Fallo en la conexión con la sede", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    'Función de conexión a otras sedes
    Private Function conexionSedes(ByVal IP As String, ByVal BBDD As String, ByVal BS As String) As Boolean
        ' Opening and closing at once only probes the site, and the work itself goes through
        ' Remoto. Only a SqlException counts as unreachable; any other exception reaches the
        ' caller.
        Try
            '====================================================
            'PASO 1: establecer la conexión con SQL Server.
            '====================================================

            'Declaramos la conexión
            Dim sqlconexion As New SqlClient.SqlConnection()

            'Especificamos el cadena de conexión.
            ' The probe signs in with the program's own database account, as Remoto does.
            Dim acceso As New DATConSQLServer.ConexionSQLSERVER(IP, BBDD, BS)
            sqlconexion.ConnectionString = "Server = " & IP & "; initial catalog = " & BBDD & "; user id = " & acceso.UsuBBDD & "; password = " & acceso.PassBBDD

            '================================================
            'PASO 2.
            'Desconectarse de la BD.
            '================================================

            'Abrimos y cerramos la conexión
            sqlconexion.Open()
            sqlconexion.Close()

            Return True

        Catch ex As SqlClient.SqlException
            Return False
        End Try
    End Function
End Class
