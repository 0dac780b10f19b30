' Prints identification cards for the staff of one team in a competition of the current season.
' The user picks a competition, then one of its teams. The team pick loads the team's official
' number and its category, division and level into fields, using -1 and "NO DEFINIDO" when they
' are missing, and then a stored procedure fills the grid with the team's staff. Running the
' process checks the rows selected in the grid and rewrites the TMPTarjetas table with them. Then,
' for each person, it scales the photo, stores it through a procedure and opens a Crystal Reports
' window with the card. The scaled photo size is kept in AltoImg/AnchoImg and shared by
' redimensionFoto, StretchPic and the report layout, so redimensionFoto must run before the other
' two read it.
Imports Janus.Windows.GridEX
Imports NEGGeneral
Imports System.IO
Imports PREHerramientaBuscarAG
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO.FileStream
Imports System.Drawing.Printing

''' <summary>
''' EjecutarProceso is overridden to run the card printing; it works on dtFilasSeleccionadas, the
''' rows picked in the grid.
''' </summary>
Public Class EA_Tarjetas_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
    ''' <summary>
    ''' Runs every select, SQL statement and procedure call of this form, always with full access.
    ''' </summary>
    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' Season id of the chosen competition, taken from column 2 of the picked row.
    ''' </summary>
    Dim idTemp As Integer
    ''' <summary>
    ''' idCat/Cat, idDiv/Div and idNiv/Niv hold the chosen team's category, division and level for
    ''' the current season. Ids are -1 and names "NO DEFINIDO" when undefined. They become
    ''' parameters of the staff procedure, and comprobacionDatos rejects the -1 ids.
    ''' </summary>
    Dim idCat As Integer
    Dim Cat As String
    Dim idDiv As Integer
    Dim Div As String
    Dim idNiv As Integer
    Dim Niv As String

    ''' <summary>
    ''' Collects one message per validation problem for FrmCamposVacios; its single Error column is
    ''' added once in Load, and comprobacionDatos clears its rows on each run.
    ''' </summary>
    Dim dterror As New DataTable

    ''' <summary>
    ''' Photo size in pixels after fitting into PictureBox1, written by redimensionFoto and read by
    ''' StretchPic and imprimirTarjetas.
    ''' </summary>
    Private AltoImg As Double
    Private AnchoImg As Double


    Private Sub BtnBuscarCompeticion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarCompeticion.Click
        Dim elTag As String
        Dim elTitulo As String
        Dim FrmBuscador As frmBuscar
        Dim Selecttopcioncompeticiones As String


        ' The button's Tag must be set; a missing Tag throws here and ends in the Catch before the
        ' search opens.
        elTag = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
        elTitulo = "Seleccione Competición"
        Try
            ' Only competitions configured for the season marked Actual = 1 are listed; column
            ' order matters, since the picked row is read by position below.
            Selecttopcioncompeticiones = "SELECT "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	Competicion.idCompeticion, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	Competicion.Competicion, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	ComConfiguracion.idTemporada, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	Temporada.Temporada, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	ComConfiguracion.idCategoriaCompeticion, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	CategoriaCompeticion.CategoriaCompeticion, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	ComConfiguracion.idTipDivision, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	TipDivision.DesTipDivision, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	ComConfiguracion.idTipNivel, "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	TipNivel.DesTipNivel "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "FROM "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	TipDivision "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	RIGHT OUTER JOIN ComConfiguracion ON TipDivision.idTipDivision = ComConfiguracion.idTipDivision "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	LEFT OUTER JOIN TipNivel ON ComConfiguracion.idTipNivel = TipNivel.idTipNivel "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	LEFT OUTER JOIN CategoriaCompeticion ON ComConfiguracion.idCategoriaCompeticion = CategoriaCompeticion.idCategoriaCompeticion "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	LEFT OUTER JOIN Temporada ON ComConfiguracion.idTemporada = Temporada.idTemporada "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	RIGHT OUTER JOIN Competicion ON ComConfiguracion.idCompeticion = Competicion.idCompeticion "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "WHERE "
            Selecttopcioncompeticiones = Selecttopcioncompeticiones & "	(Temporada.Actual = 1) "

            ' Opens the search modally in single-row mode; control returns here once the user
            ' closes it.
            FrmBuscador = New frmBuscar(frmBuscar.TipoCarga.paraSeleccionarUnaFila, Selecttopcioncompeticiones, elTitulo, "competicion")
            FrmBuscador.ShowDialog(Me)
            ' FilaADevolver is Nothing when no row was chosen, and then the fields keep their
            ' earlier values.
            If IsNothing(FrmBuscador.FilaADevolver) = False Then
                Me.TxtCompeticion_0.Text = FrmBuscador.FilaADevolver(0).ToString
                Me.TxtCompeticion_1.Text = FrmBuscador.FilaADevolver(1).ToString
                ' Position 2 is ComConfiguracion.idTemporada in the select above.
                idTemp = FrmBuscador.FilaADevolver(2)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarCompeticion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnBuscarEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                  Handles BtnBuscarEquipo.Click
        Dim elTag As String
        Try
            ' A team can only be searched within a chosen competition, whose id filters ComEquipo.
            If TxtCompeticion_0.Text <> "" Then
                Dim elTitulo As String
                Dim FrmBuscador As frmBuscar

                elTag = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString
                elTitulo = "Seleccione Equipo"

                ' CInt turns the competition text into a number, so text that is not numeric
                ' throws before the query is built.
                FrmBuscador = New frmBuscar(frmBuscar.TipoCarga.paraSeleccionarUnaFila, "SELECT idEquipo, Equipo FROM ComEquipo WHERE idCompeticion=" & CInt(Me.TxtCompeticion_0.Text), elTitulo, "competicion")
                FrmBuscador.ShowDialog(Me)
                If IsNothing(FrmBuscador.FilaADevolver) = False Then
                    Me.TxtEquipo_0.Text = FrmBuscador.FilaADevolver(0).ToString
                    Me.TxtEquipo_1.Text = FrmBuscador.FilaADevolver(1).ToString

                    If IsDBNull(FrmBuscador.FilaADevolver(0).ToString) = False Then
                        Dim dt As New DataTable
                        ' Fills the official number of the team; if Equipo has no row, TxtEquipo_2
                        ' keeps its earlier text.
                        dt = negficha.EjecutarSelect("SELECT NumOficial FROM Equipo WHERE idEquipo=" & CInt(Me.TxtEquipo_0.Text), General.tipoAcceso.completo)
                        If dt.Rows.Count > 0 Then
                            Me.TxtEquipo_2.Text = dt.Rows(0)("NumOficial").ToString
                        End If
                    End If

                    Dim dt2 As New DataTable
                    ' With INNER JOINs, a team that lacks a matching category, level or division
                    ' row in the current season returns no row at all and falls into the Else
                    ' branch below.
                    dt2 = negficha.EjecutarSelect("SELECT      " & _
                            "	EquCompeticion.idEquipo,  " & _
                            "	EquCompeticion.idCategoriaCompeticion,  " & _
                            "	CategoriaCompeticion.CategoriaCompeticion,  " & _
                            "	EquCompeticion.idTipDivision,  " & _
                            "	TipDivision.DesTipDivision,  " & _
                            "	EquCompeticion.idTipNivel,  " & _
                            "	TipNivel.DesTipNivel " & _
                            "FROM    EquCompeticion INNER JOIN " & _
                            "	CategoriaCompeticion ON EquCompeticion.idCategoriaCompeticion = CategoriaCompeticion.idCategoriaCompeticion INNER JOIN " & _
                            "	TipNivel ON EquCompeticion.idTipNivel = TipNivel.idTipNivel INNER JOIN " & _
                            "	TipDivision ON EquCompeticion.idTipDivision = TipDivision.idTipDivision " & _
                            "WHERE     " & _
                            "(idEquipo = " & CInt(Me.TxtEquipo_0.Text) & ")  " & _
                            "AND (idTemporada = (Select idTemporada from temporada where actual=1)) ", General.tipoAcceso.completo)

                    ' Each column is checked on its own, so a row with a category but a NULL level
                    ' gives, for example, idCat = 3, Cat = its name, idNiv = -1, Niv = "NO
                    ' DEFINIDO".
                    If dt2.Rows.Count > 0 Then
                        If IsDBNull(dt2.Rows(0)("IdCategoriaCompeticion")) = False Then
                            ' The text from ToString converts back to Integer implicitly on
                            ' assignment.
                            idCat = dt2.Rows(0)("IdCategoriaCompeticion").ToString
                        Else
                            idCat = -1
                        End If

                        If IsDBNull(dt2.Rows(0)("CategoriaCompeticion")) = False Then
                            Cat = dt2.Rows(0)("CategoriaCompeticion").ToString
                        Else
                            Cat = "NO DEFINIDO"
                        End If

                        If IsDBNull(dt2.Rows(0)("idTipDivision")) = False Then
                            idDiv = dt2.Rows(0)("idTipDivision").ToString
                        Else
                            idDiv = -1
                        End If

                        If IsDBNull(dt2.Rows(0)("DesTipDivision")) = False Then
                            Div = dt2.Rows(0)("DesTipDivision").ToString
                        Else
                            Div = "NO DEFINIDO"
                        End If

                        If IsDBNull(dt2.Rows(0)("idTipNivel")) = False Then
                            idNiv = dt2.Rows(0)("idTipNivel").ToString
                        Else
                            idNiv = -1
                        End If

                        If IsDBNull(dt2.Rows(0)("DesTipNivel")) = False Then
                            Niv = dt2.Rows(0)("DesTipNivel").ToString
                        Else
                            Niv = "NO DEFINIDO"
                        End If
                    Else
                        ' No configuration for this team and season: every id becomes -1 and every
                        ' name "NO DEFINIDO", which comprobacionDatos later reports.
                        idCat = -1
                        Cat = "NO DEFINIDO"
                        idDiv = -1
                        Div = "NO DEFINIDO"
                        idNiv = -1
                        Niv = "NO DEFINIDO"
                    End If

                    ' BuscarPersonal reads the team text boxes, the competition text boxes and the
                    ' fields set above, so it must run after all of them are filled.
                    BuscarPersonal()
                End If
            Else
                ' Reached when TxtCompeticion_0 is empty.
                MessageBox.Show("Ha de seleccionar una competición antes de poder seleccionar un equipo de la misma.", "Competición no definida.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarEquipo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_Tarjetas_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

                ' Sets up the inherited screen before it is shown.
                Me.tipoPantalla = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.enumTipoPantalla.pequena
                Me.ControlAlmacen = True
                ' The form's only process entry, at index 0; btnEjecutarProceso_Click and
                ' EjecutarProceso address it as Items(0).
                Me.CmBtnEjecutarProceso.Items.Add("Imprimir Tarjetas")
                Me.CmBtnEjecutarProceso.Items(0).Name = "ImprimirTarjetas"
                ' Added once here because comprobacionDatos only clears rows and adds messages to
                ' this column.
                Me.dterror.Columns.Add("Error", GetType(String))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_Tarjetas_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub btnEjecutarProceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEjecutarProceso.Click
        ' Shows the entry again each time the button is clicked; EjecutarProceso hides it when it
        ' runs.
        Me.CmBtnEjecutarProceso.Items(0).Visible = True
    End Sub

    Private Sub BuscarPersonal()

        Try
            Dim dt As New DataTable
            ' Parameters go in this order: team id, team, official number, competition id,
            ' competition, then id and name of category, division and level. Ids are sent as
            ' numbers, and single quotes in the text are doubled so the literals stay closed.
            dt = Me.negficha.EjecutarSelect("EXEC PEA_EA_Tarjetas_T_General " & CInt(Me.TxtEquipo_0.Text) & ", '" & Replace(Me.TxtEquipo_1.Text, "'", "''") & "', '" & Replace(Me.TxtEquipo_2.Text, "'", "''") & "', " & CInt(Me.TxtCompeticion_0.Text) & ", '" & Replace(Me.TxtCompeticion_1.Text, "'", "''") & "', " & Me.idCat & ", '" & Replace(Me.Cat, "'", "''") & "', " & Me.idDiv & ", '" & Replace(Me.Div, "'", "''") & "', " & Me.idNiv & ", '" & Replace(Me.Niv, "'", "''") & "'", General.tipoAcceso.completo)

            ' An empty result leaves the grid bound to whatever it showed before.
            If dt.Rows.Count > 0 Then
                GC.DataSource = dt
                ' The hidden columns stay in the data; TablaDtFilasSel, comprobacionDatos and
                ' imprimirTarjetas read these names from the selected rows.
                GV.Columns("idPersonal").Visible = False
                GV.Columns("Foto").Visible = False
                GV.Columns("idTemporada").Visible = False
                GV.Columns("idCompeticion").Visible = False
                GV.Columns("idEquipo").Visible = False
                GV.Columns("idCategoria").Visible = False
                GV.Columns("idDivision").Visible = False
                GV.Columns("idNivel").Visible = False

                ' Sizes the columns that remain visible to their content.
                GV.BestFitColumns()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BuscarPersonal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        ' The base handling runs first, before any card work.
        MyBase.EjecutarProceso(Caso)

        Dim Proceso As Integer = -1
        Try
            ' Hidden so the entry shows again only after the next btnEjecutarProceso click.
            Me.CmBtnEjecutarProceso.Items(0).Visible = False

            ' With no selected rows nothing is checked, stored or printed; comprobacionDatos also
            ' depends on this, since it reads row 0.
            If Me.dtFilasSeleccionadas.Rows.Count > 0 Then
                '*************************************************************************************************************
                'Comprobación de que no exita nungún campo vacío en la tabla dtFilasSeleccionadas.
                '*************************************************************************************************************
                If Me.comprobacionDatos = True Then
                    '*************************************************************************************************************
                    'Guardamos los datos seleccionados en una tabla temporal (TMPTarjetas) creada a tal efecto.
                    '*************************************************************************************************************
                    Call Me.TablaDtFilasSel()
                    '*************************************************************************************************************
                    'Hacemos una llamada a la función de Impresión de Tarjetas.
                    '*************************************************************************************************************
                    Call Me.imprimirTarjetas()
                End If
            Else
                ' Reached when no grid row was selected.
                MessageBox.Show("Para realizar la impresión ha de seleccionar el personal al que desea hacerle la tarjeta.", "Ejecutar Proceso - No hay personal seleccionado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when no message was collected. If an exception is caught, the function
    ''' ends without Return and gives the Boolean default False, so the process stops.
    ''' </summary>
    Private Function comprobacionDatos() As Boolean

        Dim dterr As Boolean
        Dim i As Integer
        Dim frmErr As FrmCamposVacios

        Try
            ' Drops the messages of the previous run so only current problems are listed.
            Me.dterror.Rows.Clear()

            '*************************************************************************************************************
            'Comprobamos que en las filas seleccionadas NO haya ningún campo vacío.
            '*************************************************************************************************************
            For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                ' ToString gives "" for DBNull too, so a NULL name and an empty name are reported
                ' alike.
                If Me.dtFilasSeleccionadas.Rows(i)("Personal").ToString = "" Then
                    Me.dterror.Rows.Add("El personal " & CStr(Me.dtFilasSeleccionadas.Rows(i)("idPersonal").ToString) & " no tiene definido el nombre y apellidos.")
                End If

                If Me.dtFilasSeleccionadas.Rows(i)("NIF").ToString = "" Then
                    Me.dterror.Rows.Add("El personal " & CStr(Me.dtFilasSeleccionadas.Rows(i)("Personal").ToString) & " no tiene definido el NIF.")
                End If
            Next

            ' Category, division and level are checked only on row 0, against -1, the id
            ' BtnBuscarEquipo uses when one is undefined.
            If Me.dtFilasSeleccionadas.Rows(0)("idCategoria").ToString = "-1" Then
                Me.dterror.Rows.Add("La competición " & CStr(Me.dtFilasSeleccionadas.Rows(0)("Competicion").ToString) & " no tiene definida la categoria.")
            End If
            If Me.dtFilasSeleccionadas.Rows(0)("idDivision").ToString = "-1" Then
                Me.dterror.Rows.Add("La competición " & CStr(Me.dtFilasSeleccionadas.Rows(0)("Competicion").ToString) & " no tiene definida la división.")
            End If
            If Me.dtFilasSeleccionadas.Rows(0)("idNivel").ToString = "-1" Then
                Me.dterror.Rows.Add("La competición " & CStr(Me.dtFilasSeleccionadas.Rows(0)("Competicion").ToString) & " no tiene definido el nivel.")
            End If

            '*************************************************************************************************************
            'Si dterror tiene más de 0 filas hay algún campo vacío y no podremos seguir con el proceso hasta que se
            'corrijan dichos errores. Generamos un mensaje informativo con los campos afectados.
            '*************************************************************************************************************
            If Me.dterror.Rows.Count > 0 Then
                dterr = False
                ' Shown non-modally; the function returns False at once and the user fixes the
                ' data before running again.
                frmErr = New FrmCamposVacios(Me.dterror)
                frmErr.Show(Me)
            Else
                dterr = True
            End If

            Return dterr

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Function

    ''' <summary>
    ''' Rebuilds TMPTarjetas with one row per selected person; the photo column FotoImg is filled
    ''' afterwards by StretchPic.
    ''' </summary>
    Private Sub TablaDtFilasSel()
        Dim Categoria As String
        Dim Ciudad As String
        Dim Competicion As String
        Dim Division As String
        Dim Equipo As String
        Dim Fecha As Date
        Dim Foto As String
        Dim idCategoria As Integer
        Dim idCompeticion As Integer
        Dim idDivision As Integer
        Dim idEquipo As Integer
        Dim idNivel As Integer
        Dim idPersonal As Integer
        Dim idTemporada As Integer
        Dim NIF As String
        Dim NumOficial As String
        Dim Nivel As String
        Dim PagaMutua As Integer
        Dim Personal As String
        Dim Temporada As String
        ' This local table hides the dterror field and only holds the result of the sysobjects
        ' lookup.
        Dim dterror As New DataTable
        Dim CodBarras As String

        Try
            '*************************************************************************************************************
            'Comprobamos que la tabla temporal existe y si es así la borramos.
            '*************************************************************************************************************
            dterror = negficha.EjecutarSelect("SELECT * FROM sysobjects WHERE (name = N'TMPTarjetas')", General.tipoAcceso.completo)
            ' An existing table is emptied of all rows; otherwise it is created with the same
            ' columns, so either way the insert below starts from an empty table.
            If dterror.Rows.Count > 0 Then
                negficha.EjecutarSQL("DELETE FROM TMPTarjetas", General.tipoAcceso.completo)
            Else
                '*************************************************************************************************************
                'Creamos la tabla temporal.
                '*************************************************************************************************************
                negficha.EjecutarSQL("CREATE TABLE [dbo].[TMPTarjetas] (  " & _
                                     "	[idPersonal] [int] NOT NULL , " & _
                                     "	[Personal] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[NIF] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[Foto] [nvarchar] (250) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[Fecha] [smalldatetime] NULL , " & _
                                     "	[idTemporada] [int] NULL , " & _
                                     "	[Temporada] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[PagaMutua] [bit] NULL, " & _
                                     "	[idEquipo] [int] NULL , " & _
                                     "	[Equipo] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[NumOficial] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[CiudadEquipo] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[idCompeticion] [int] NULL , " & _
                                     "	[Competicion] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[idCategoria] [int] NULL , " & _
                                     "	[Categoria] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[idDivision] [int] NULL , " & _
                                     "	[Division] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL , " & _
                                     "	[idNivel] [int] NULL , " & _
                                     "	[Nivel] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL, " & _
                                     "	[CodBarras] [nvarchar] (150) COLLATE Modern_Spanish_CI_AS NULL, " & _
                                     "	[FotoImg] [image] NULL " & _
                                     ") ON [PRIMARY] ", General.tipoAcceso.completo)
            End If

            '*************************************************************************************************************
            'Guardamos los datos de las filas seleccionadas en los campos correspondientes de la Tabla Temporal.
            '*************************************************************************************************************
            For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                ' These values are converted directly from the row, so a NULL in idPersonal,
                ' Fecha, idTemporada or another id column throws. The Catch then ends the loop,
                ' and the rows already inserted remain.
                idPersonal = Me.dtFilasSeleccionadas.Rows(i)("idPersonal")
                Personal = Me.dtFilasSeleccionadas.Rows(i)("Personal").ToString
                NIF = Me.dtFilasSeleccionadas.Rows(i)("NIF").ToString
                Foto = Me.dtFilasSeleccionadas.Rows(i)("Foto").ToString
                Fecha = Me.dtFilasSeleccionadas.Rows(i)("Fecha")
                idTemporada = Me.dtFilasSeleccionadas.Rows(i)("idTemporada")
                Temporada = Me.dtFilasSeleccionadas.Rows(i)("Temporada").ToString

                ' Reduced to 0 or 1 for the bit column PagaMutua.
                If Me.dtFilasSeleccionadas.Rows(i)("PagaMutua") = False Then
                    PagaMutua = 0
                Else
                    PagaMutua = 1
                End If
                idEquipo = Me.dtFilasSeleccionadas.Rows(i)("idEquipo")
                Equipo = Me.dtFilasSeleccionadas.Rows(i)("Equipo").ToString
                NumOficial = Me.dtFilasSeleccionadas.Rows(i)("NumOficial").ToString
                Ciudad = Me.dtFilasSeleccionadas.Rows(i)("CiudadEquipo").ToString
                idCompeticion = Me.dtFilasSeleccionadas.Rows(i)("idCompeticion")
                Competicion = Me.dtFilasSeleccionadas.Rows(i)("Competicion").ToString
                idCategoria = Me.dtFilasSeleccionadas.Rows(i)("idCategoria")
                Categoria = Me.dtFilasSeleccionadas.Rows(i)("Categoria").ToString
                idDivision = Me.dtFilasSeleccionadas.Rows(i)("idDivision")
                Division = Me.dtFilasSeleccionadas.Rows(i)("Division").ToString
                idNivel = Me.dtFilasSeleccionadas.Rows(i)("idNivel")
                Nivel = Me.dtFilasSeleccionadas.Rows(i)("Nivel").ToString
                ' Six-digit padded form of the id, used both as idPersonal and, wrapped in
                ' asterisks, as CodBarras.
                CodBarras = Me.GeneraridPersonal(Me.dtFilasSeleccionadas.Rows(i)("idPersonal").ToString)

                ' The idPersonal column receives the padded code. '000042' converts to 42 in the
                ' int column, which matches the plain id that StretchPic passes on. CodBarras is
                ' stored as '*000042*'. FotoImg is not in the column list, so it starts as NULL. The date
                ' goes as yyyyMMdd, which no culture or server date order misreads.
                negficha.EjecutarSQL("INSERT INTO TMPTarjetas (idPersonal, Personal, NIF, Foto, Fecha, idTemporada, Temporada, PagaMutua, idEquipo, Equipo, NumOficial,CiudadEquipo, idCompeticion, Competicion, idCategoria, Categoria, idDivision, Division, idNivel, Nivel, CodBarras) VALUES ('" & CodBarras & "', '" & Replace(Personal, "'", "''") & "', '" & Replace(NIF, "'", "''") & "', '" & Replace(Foto, "'", "''") & "', '" & Fecha.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "',  " & idTemporada & ", '" & Replace(Temporada, "'", "''") & "',  " & PagaMutua & ",  " & idEquipo & ", '" & Replace(Equipo, "'", "''") & "', '" & Replace(NumOficial, "'", "''") & "', '" & Replace(Ciudad, "'", "''") & "',  " & idCompeticion & ", '" & Replace(Competicion, "'", "''") & "',  " & idCategoria & ", '" & Replace(Categoria, "'", "''") & "',  " & idDivision & ", '" & Replace(Division, "'", "''") & "',  " & idNivel & ", '" & Replace(Nivel, "'", "''") & "', '*" & CodBarras & "*' )", General.tipoAcceso.completo)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TablaDtFilasSel", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Left-pads the id with zeros to six characters: "42" gives "000042", "12345" gives "012345".
    ''' Six or more characters, and also "", fall to Case Else and come back unchanged. On an
    ''' exception, a message is shown and Nothing is returned.
    ''' </summary>
    Private Function GeneraridPersonal(ByVal idPersonal As String)
        Dim longitud As Integer
        Dim idPer As String

        Try
            longitud = idPersonal.Length

            Select Case longitud
                Case 1
                    idPer = "00000" & idPersonal
                Case 2
                    idPer = "0000" & idPersonal
                Case 3
                    idPer = "000" & idPersonal
                Case 4
                    idPer = "00" & idPersonal
                Case 5
                    idPer = "0" & idPersonal
                Case Else
                    idPer = idPersonal
            End Select

            Return idPer
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GenerarCodBarras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Prints one card per selected row. For each row it fits and stores the photo, runs
    ''' PTarjetas_RPT for that person, loads Tarjetas.rpt and adjusts the photo object to the scaled
    ''' size.
    ''' </summary>
    Private Sub imprimirTarjetas()
        Dim dt As New DataTable
        Dim frm As frmReport
        Dim idPersonal As Integer
        Dim rptImpresion As String = "Tarjetas.rpt"
        Dim rptSelect As String
        Dim RutaDocumentos As String = "\RECURSOS\RPT\"

        Dim i As Integer
        Dim Ancho As Double
        Dim Alto As Double
        Dim foto As String
        Dim Ratio As Double
        Dim imgArriba As Integer
        Dim imgIzda As Integer

        ' Each selected person gets a separate report window.
        For i = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
            idPersonal = Me.dtFilasSeleccionadas.Rows(i)("idPersonal")
            foto = Me.dtFilasSeleccionadas.Rows(i)("Foto").ToString

            '*************************************************************************************************************
            'Creamos una función para redimensionar la foto segun nuestras necesidades.
            '*************************************************************************************************************
            Call Me.redimensionFoto(foto)

            '*************************************************************************************************************
            'Creamos y llamamos a la función para guardar la foto redimensionada en el campo FotoImg de la TMPCarnetP
            '*************************************************************************************************************
            Call Me.StretchPic(foto, idPersonal)

            ' A new viewer form for each card, filled to its container.
            frm = New frmReport("cob")
            frm.CrystalReportViewer1.Dock = DockStyle.Fill

            ' The id goes as a quoted literal to the report procedure.
            rptSelect = "PTarjetas_RPT '" & CStr(idPersonal) & "'"

            dt = negficha.EjecutarSelect(rptSelect, General.tipoAcceso.completo)

            ' A path starting with "\\" is taken as a network path and used as is; any other is
            ' appended to the application folder.
            If Microsoft.VisualBasic.Left(RutaDocumentos, 2) = "\\" Then
                frm.reportDocument1.FileName = RutaDocumentos & rptImpresion
            Else
                frm.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString & RutaDocumentos & rptImpresion
            End If
            ' The data is set on the document before the document is given to the viewer.
            frm.reportDocument1.SetDataSource(dt)
            frm.CrystalReportViewer1.ReportSource = frm.reportDocument1
            frm.CrystalReportViewer1.Visible = True

            ' 15 twips per pixel at 96 DPI, converting the pixel size from redimensionFoto into
            ' report units.
            Ratio = 15

            Alto = Me.AltoImg * Ratio
            Ancho = Me.AnchoImg * Ratio

            ' Resizing and repositioning happen only when both sizes are under these limits;
            ' otherwise FotoImg3 keeps its designed size. A 71.25 x 95 pixel photo gives 1068.75 x
            ' 1425, inside both.
            If Alto < 1579.245 And Ancho < 1132.0755 Then
                frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Height = Alto
                frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Width = Ancho


                Dim PerimetroIzda As Double, prueba As Double
                Dim PerimetroArriba As Double

                ' New Left = Picture2.Width - (Left + Ancho) + Ancho, which is Picture2.Width -
                ' old Left. With width 1500, Left 200 and Ancho 1068.75, the test is 1268.75 <
                ' 1500, so Left becomes 1300. imgIzda is an Integer, so fractional results are
                ' rounded.
                PerimetroIzda = frm.reportDocument1.ReportDefinition.ReportObjects.Item("Picture2").Width
                imgIzda = frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Left
                prueba = imgIzda + Ancho
                If prueba < PerimetroIzda Then
                    imgIzda = PerimetroIzda - prueba + Ancho
                    frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Left = imgIzda
                End If

                ' Same rule on the vertical axis: with Picture2 height 2000, Top 300 and Alto
                ' 1425, 1725 < 2000 gives Top = 1700.
                PerimetroArriba = frm.reportDocument1.ReportDefinition.ReportObjects.Item("Picture2").Height
                imgArriba = frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Top
                prueba = imgArriba + Alto
                If prueba < PerimetroArriba Then
                    imgArriba = PerimetroArriba - prueba + Alto
                    frm.reportDocument1.ReportDefinition.ReportObjects.Item("FotoImg3").Top = imgArriba
                End If

            End If

            ' Opened as a child of the same MDI parent as this form.
            frm.MdiParent = Me.MdiParent
            frm.Dock = DockStyle.Fill

            frm.Show()
        Next

    End Sub

    ''' <summary>
    ''' Reads the photo file at pRutaFoto whole, without resizing, and sends its bytes with the
    ''' given id to the same upload procedure that StretchPic uses.
    ''' </summary>
    Public Sub ConversionImagen(ByVal pRutaFoto As String, ByVal pidResidente As Integer)

        Dim fs As FileStream
        Dim ArchOrigen As String
        Dim ImagenOrigen As String

        Try

        Catch ex As Exception

        End Try

        ArchOrigen = "UPLOADTMPTARJETASPER"
        ImagenOrigen = pRutaFoto
        ' The FileStream is built outside the Try, so an error opening the file is raised to the
        ' caller rather than shown here.
        fs = New FileStream(ImagenOrigen, FileMode.OpenOrCreate, FileAccess.Read)
        Try
            Dim btImagen(fs.Length) As Byte
            fs.Read(btImagen, 0, fs.Length)
            fs.Close()

            fs = Nothing
            ' The byte array and the id go to UPLOADTMPTARJETASPER.
            negficha.EjecutarProcedimientoAlmacenado(ArchOrigen, btImagen, pidResidente, General.tipoAcceso.completo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConversionImagen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the photo into PictureBox1 and returns its pixel height times 15; a 400-pixel-high
    ''' photo returns 6000. PictureBox1 is left holding this photo.
    ''' </summary>
    Private Function altoFoto(ByVal pRutaFoto As String)

        Dim Alto As Integer
        Dim ratio As Double

        PictureBox1.Load(pRutaFoto)
        ratio = 15
        Alto = PictureBox1.Image.Height
        altoFoto = Alto * ratio

    End Function

    ''' <summary>
    ''' As altoFoto, but for the width; a 300-pixel-wide photo returns 4500.
    ''' </summary>
    Private Function anchoFoto(ByVal pRutaFoto As String)

        Dim Ancho As Integer
        Dim ratio As Double

        PictureBox1.Load(pRutaFoto)
        ratio = 15
        Ancho = PictureBox1.Image.Width
        anchoFoto = Ancho * ratio

    End Function

    ''' <summary>
    ''' Fits the photo into PictureBox1 (75 wide, 95 high in the designer), keeping its aspect
    ''' ratio, and leaves the result in pixels in AltoImg/AnchoImg; a photo that fits keeps its own
    ''' size, so 50 x 60 stays 50 x 60. A 300 wide x 400 high photo
    ''' gives 95/400 = 0.2375, so 71.25 x 95. A 600 x 300 photo first gives 190 x 95, then 75/600 =
    ''' 0.125, so 75 x 37.5.
    ''' </summary>
    Private Sub redimensionFoto(ByVal pRutaFoto As String)
        Dim Alto As Double
        Dim Ancho As Double
        Dim xalto As Double

        Dim valor As Double
        Dim ratio As Double

        ' Load replaces the image in PictureBox1, and everything below reads that image and
        ' PictureBox1's own size.
        PictureBox1.Load(pRutaFoto)

        '*************************************************************************
        'Obtenemos el ancho y alto del contenedor en el que mostramos la foto.
        '*************************************************************************
        valor = PictureBox1.Height
        xalto = PictureBox1.Width

        '*************************************************************************
        'Obtenemos dimensiones del Thumbnail.
        '*************************************************************************
        Alto = PictureBox1.Image.Height
        Ancho = PictureBox1.Image.Width
        Me.AltoImg = Alto
        Me.AnchoImg = Ancho


        ' Height is fitted first; the width check below can then override it.
        If Alto > valor Then
            ratio = valor / Alto
            Me.AltoImg = Alto * ratio
            Me.AnchoImg = Ancho * ratio
        End If

        ' This test uses the width left above (scaled, or the photo's own) but rescales from the
        ' original size, so the second ratio replaces the first.
        If Me.AnchoImg > xalto Then
            ratio = xalto / Ancho
            Me.AltoImg = Alto * ratio
            Me.AnchoImg = Ancho * ratio
        End If

    End Sub

    ''' <summary>
    ''' Scales the photo to the size left by redimensionFoto, saves it as PNG under
    ''' RECURSOS\TMP\FOTO.png, reads the file back and uploads the bytes for pidResidente. It runs
    ''' after TablaDtFilasSel has inserted the rows, whose FotoImg starts NULL.
    ''' </summary>
    Private Sub StretchPic(ByVal pRutaFoto As String, ByVal pidResidente As Integer)

        Try
            Dim fs As FileStream
            Dim ArchOrigen As String = "UPLOADTMPTARJETASPER"
            Dim RutaTmp As String
            ' Img is taken before redimensionFoto reloads PictureBox1. In imprimirTarjetas,
            ' redimensionFoto has just loaded the same path, so Img is that same photo.
            Dim Img As Image = PictureBox1.Image
            Call Me.redimensionFoto(pRutaFoto)
            Dim btImagen() As Byte
            ' CInt rounds the fitted size: 71.25 x 95 becomes 71 x 95, and 75 x 37.5 becomes 75 x
            ' 38.
            Dim bmp As New Bitmap(Img, CInt(Me.AnchoImg), CInt(Me.AltoImg))
            RutaTmp = My.Application.Info.DirectoryPath.ToString & "\RECURSOS\TMP\FOTO.png"
            ' Saved through a stream: GDI+ under Mono takes the path's backslashes as part of the file name.
            Using fsFoto As New FileStream(RutaTmp, FileMode.Create)
                bmp.Save(fsFoto, ImageFormat.Png)
            End Using
            ' The same file name is overwritten for each person, so the bytes read here are those
            ' of the photo just saved.
            fs = New FileStream(My.Application.Info.DirectoryPath.ToString & "\RECURSOS\TMP\FOTO.png", FileMode.OpenOrCreate, FileAccess.Read)
            ReDim btImagen(fs.Length)
            fs.Read(btImagen, 0, fs.Length)
            fs.Close()
            fs = Nothing
            ' The plain id sent here matches the int idPersonal stored in TMPTarjetas.
            negficha.EjecutarProcedimientoAlmacenado(ArchOrigen, btImagen, pidResidente, General.tipoAcceso.completo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConversionImagen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
