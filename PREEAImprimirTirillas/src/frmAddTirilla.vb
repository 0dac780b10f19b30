' A Windows Forms dialog collects the attributes of one label row and inserts that row into the
' TMPTirillas table. The attributes are material, weave, composition with its care flags, size,
' type and family, model, lot, quantity, date and time. Picking a material runs four lookups
' against MatTalCol for that material id. Each of the other buttons opens a frmBuscar search and
' copies the returned row into the text boxes and check boxes by column position. Both save
' buttons first run ComprobarCamposRellenos and then AñadirTMPTirillas. The TirillaGuardada field
' reports the outcome, and the handler then either closes the form or clears it for the next row.
Imports System.Data
Imports System.Data.SqlClient
Imports NEGGeneral.General
Public Class frmAddTirilla
#Region "Declaraciones"
    ''' <summary>
    ''' This is the one data-access object behind every lookup, table creation and insert in this
    ''' form.
    ''' </summary>
    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' AñadirTMPTirillas sets this to True once the insert returns and to False when it throws.
    ''' Both save handlers read it immediately after that call, and it is False until the first
    ''' save.
    ''' </summary>
    Dim TirillaGuardada As Boolean
#End Region
#Region "Constructor"
    ''' <summary>
    ''' An exception from InitializeComponent is shown in a message box and not rethrown, so
    ''' construction still completes.
    ''' </summary>
    Public Sub New()
        Try
            ' Llamada necesaria para el diseñador.
            InitializeComponent()
            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#Region "Funciones y Procedimientos"
    Private Sub BtnMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMaterial.Click
        Try
            ' The search runs the PBuscar_material procedure. In the chosen row, column 0 is taken
            ' as the material id and column 1 as its description.
            Dim o_frmBA As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Procedimiento, "PBuscar_material ", "Buscar Material", "Material")
            o_frmBA.ShowDialog(Me)
            If Not IsNothing(o_frmBA.FilaADevolver) Then
                txtIdMaterial.Text = o_frmBA.FilaADevolver(0).ToString
                ' The id text is converted implicitly to Integer. Non-numeric text throws and is
                ' reported by the Catch below, after txtIdMaterial has already been set.
                Dim idMat As Integer = o_frmBA.FilaADevolver(0).ToString
                txtDesMaterial.Text = o_frmBA.FilaADevolver(1).ToString
                ' Each loader reads only the first MatTalCol row for this material and overwrites
                ' whatever the other buttons chose earlier. Each one catches its own errors, so a
                ' failing lookup does not stop the ones after it.
                CargarTejido(idMat)
                CargarComposicion(idMat)
                CargarModelo(idMat)
                CargarTallaje(idMat)
            End If
            ' ShowDialog does not dispose the search form when it closes, so it is disposed here
            ' whether or not a row was chosen.
            o_frmBA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarTejido(ByVal idMat As Integer)
        Dim dtAux As New DataTable
        Try
            ' When the material has no MatTalCol row joined to a TipTejido, the weave boxes keep
            ' their previous contents.
            dtAux = negficha.EjecutarSelect("SELECT MatTalCol.idTipTejido, TipTejido.DesTipTejido FROM MatTalCol INNER JOIN TipTejido ON MatTalCol.idTipTejido = TipTejido.idTipTejido WHERE (MatTalCol.idMaterial = " & idMat & ") ", NEGGeneral.General.tipoAcceso.SELECT_)
            If dtAux.Rows.Count > 0 Then
                ' The column value is converted implicitly to String, so a null value throws and
                ' is reported under "Cargar Tejido".
                TxtIdTipTejido.Text = dtAux.Rows(0.0)("idTipTejido")
                TxtDesTipTejido.Text = dtAux.Rows(0.0)("desTipTejido")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Tejido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarComposicion(ByVal idMat As Integer)
        Dim dtAux As New DataTable
        Try
            ' The composition row also supplies six care flags, which are mirrored into the check
            ' boxes below.
            dtAux = negficha.EjecutarSelect("SELECT TipComposicion.idTipComposicion, TipComposicion.desTipComposicion, TipComposicion.Lavar30, TipComposicion.NoLejia, TipComposicion.NoLavarSeco, TipComposicion.NoPlanchar, TipComposicion.PlancharCalorSuave, TipComposicion.NoSecadora FROM MatTalCol INNER JOIN TipComposicion ON MatTalCol.idTipComposicion = TipComposicion.idTipComposicion WHERE (MatTalCol.idMaterial = " & idMat & ") ", NEGGeneral.General.tipoAcceso.SELECT_)
            If dtAux.Rows.Count > 0 Then
                TxtIdTipComposicion.Text = dtAux.Rows(0.0)("idTipComposicion")
                TxtDesTipComposicion.Text = dtAux.Rows(0.0)("desTipComposicion")
                ' Each branch sets the box explicitly, so ticks left over from a previous material
                ' are cleared. A null flag throws at its cast, and the flags after it keep their
                ' old state.
                If CType(dtAux.Rows(0.0)("Lavar30"), Boolean) Then
                    CBLavado30.Checked = True
                Else
                    CBLavado30.Checked = False
                End If
                If CType(dtAux.Rows(0.0)("NoLejia"), Boolean) Then
                    CBNoLejia.Checked = True
                Else
                    CBNoLejia.Checked = False
                End If
                If CType(dtAux.Rows(0.0)("NoLavarSeco"), Boolean) Then
                    CBNoLavadoSeco.Checked = True
                Else
                    CBNoLavadoSeco.Checked = False
                End If
                If CType(dtAux.Rows(0.0)("NoPlanchar"), Boolean) Then
                    CBNoPlanchar.Checked = True
                Else
                    CBNoPlanchar.Checked = False
                End If
                If CType(dtAux.Rows(0.0)("PlancharCalorSuave"), Boolean) Then
                    CBPlanchaSuave.Checked = True
                Else
                    CBPlanchaSuave.Checked = False
                End If
                If CType(dtAux.Rows(0.0)("NoSecadora"), Boolean) Then
                    CBNoSecadora.Checked = True
                Else
                    CBNoSecadora.Checked = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Composicion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarModelo(ByVal idMat As Integer)
        Dim dtAux As New DataTable
        Try
            ' Only the Modelo column of the first matching row is used.
            dtAux = negficha.EjecutarSelect("SELECT * FROM MatTalCol WHERE MatTalCol.idMaterial = " & idMat, NEGGeneral.General.tipoAcceso.SELECT_)
            If dtAux.Rows.Count > 0 Then
                TxtModelo.Text = dtAux.Rows(0.0)("Modelo")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Modelo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub CargarTallaje(ByVal idMat As Integer)
        Dim dtAux As New DataTable
        Try
            ' MatTalCol is joined to MtrTalla and then to MtrGrupoTalla to get the size
            ' abbreviation and group name together with both ids.
            dtAux = negficha.EjecutarSelect("SELECT     MtrTalla.Abreviatura, MtrGrupoTalla.Nombre, MatTalCol.idMtrTalla, " & _
                                            "MtrTalla.idMtrGrupoTalla FROM       MatTalCol INNER JOIN            " & _
                                            "MtrTalla ON MatTalCol.idMtrTalla = MtrTalla.idMtrTalla INNER JOIN            " & _
                                            "MtrGrupoTalla ON MtrTalla.idMtrGrupoTalla = MtrGrupoTalla.idMtrGrupoTalla WHERE      (MatTalCol.idMaterial = " & idMat & ") ", NEGGeneral.General.tipoAcceso.SELECT_)
            If dtAux.Rows.Count > 0 Then
                ' Abreviatura and Nombre go through ToString, so a null gives an empty box. The
                ' two id columns below are converted implicitly and throw on null.
                TxtAbreviatura.Text = dtAux.Rows(0.0)("Abreviatura").ToString
                TxtDesMtrGrupoTalla.Text = dtAux.Rows(0.0)("Nombre").ToString
                TxtIdMtrTalla.Text = dtAux.Rows(0.0)("idMtrTalla")
                TxtIdMtrGrupoTalla.Text = dtAux.Rows(0.0)("idMtrGrupoTalla")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarTallaje", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnTejido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTejido.Click
        Try
            ' SELECT * returns TipTejido's columns followed by TipComposicion's, and the indexes
            ' below depend on that layout. Position 2 is the composition id, position 4 is its
            ' description and positions 5 to 10 are the six flags, so adding or reordering columns
            ' in either table shifts these reads. With the left join, a weave without a
            ' composition has null flags: the Boolean cast throws after the ids and descriptions
            ' are already written.
            Dim o_frmBA As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.DataTable, "SELECT     * FROM   TipTejido LEFT OUTER JOIN        TipComposicion ON TipTejido.idTipComposicion = TipComposicion.idTipComposicion ", "Seleccione un tipo de Tejido", "TipTejido")
            o_frmBA.ShowDialog(Me)
            If Not IsNothing(o_frmBA.FilaADevolver) Then
                TxtIdTipTejido.Text = o_frmBA.FilaADevolver(0).ToString
                TxtDesTipTejido.Text = o_frmBA.FilaADevolver(1).ToString
                TxtIdTipComposicion.Text = o_frmBA.FilaADevolver(2).ToString
                TxtDesTipComposicion.Text = o_frmBA.FilaADevolver(4).ToString
                If CType(o_frmBA.FilaADevolver(5), Boolean) Then
                    CBLavado30.Checked = True
                Else
                    CBLavado30.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(6), Boolean) Then
                    CBNoLejia.Checked = True
                Else
                    CBNoLejia.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(7), Boolean) Then
                    CBNoLavadoSeco.Checked = True
                Else
                    CBNoLavadoSeco.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(8), Boolean) Then
                    CBNoPlanchar.Checked = True
                Else
                    CBNoPlanchar.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(9), Boolean) Then
                    CBPlanchaSuave.Checked = True
                Else
                    CBPlanchaSuave.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(10), Boolean) Then
                    CBNoSecadora.Checked = True
                Else
                    CBNoSecadora.Checked = False
                End If
            End If
            o_frmBA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnTejido_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnTalla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTalla.Click
        Try
            ' The list is not filtered by material. Its columns come back as group id, size id,
            ' group name and abbreviation, which matches indexes 0 to 3 below.
            Dim o_frmBA As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.DataTable, "SELECT     MtrGrupoTalla.idMtrGrupoTalla, MtrTalla.idMtrTalla, MtrGrupoTalla.Nombre, MtrTalla.Abreviatura " & _
                                                                "FROM         MtrGrupoTalla INNER JOIN " & _
                                                                      "MtrTalla ON MtrGrupoTalla.idMtrGrupoTalla = MtrTalla.idMtrGrupoTalla", "Seleccione una talla", "MtrTalla")
            o_frmBA.ShowDialog(Me)
            If Not IsNothing(o_frmBA.FilaADevolver) Then
                TxtIdMtrGrupoTalla.Text = o_frmBA.FilaADevolver(0).ToString
                TxtIdMtrTalla.Text = o_frmBA.FilaADevolver(1).ToString
                TxtDesMtrGrupoTalla.Text = o_frmBA.FilaADevolver(2).ToString
                TxtAbreviatura.Text = o_frmBA.FilaADevolver(3).ToString
            End If
            o_frmBA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnTalla_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnComposicion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnComposicion.Click
        Try
            ' This relies on TipComposicion's own column order: id, description, then the six
            ' flags in the same order that CargarComposicion names them.
            Dim o_frmBA As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.DataTable, "SELECT * FROM TipComposicion ", "Seleccione un tipo de Composición", "TipComposicion")
            o_frmBA.ShowDialog(Me)
            If Not IsNothing(o_frmBA.FilaADevolver) Then
                TxtIdTipComposicion.Text = o_frmBA.FilaADevolver(0).ToString
                TxtDesTipComposicion.Text = o_frmBA.FilaADevolver(1).ToString


                If CType(o_frmBA.FilaADevolver(2), Boolean) Then
                    CBLavado30.Checked = True
                Else
                    CBLavado30.Checked = False
                End If


                If CType(o_frmBA.FilaADevolver(3), Boolean) Then
                    CBNoLejia.Checked = True
                Else
                    CBNoLejia.Checked = False
                End If

                If CType(o_frmBA.FilaADevolver(4), Boolean) Then
                    CBNoLavadoSeco.Checked = True
                Else
                    CBNoLavadoSeco.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(5), Boolean) Then
                    CBNoPlanchar.Checked = True
                Else
                    CBNoPlanchar.Checked = False
                End If

                If CType(o_frmBA.FilaADevolver(6), Boolean) Then
                    CBPlanchaSuave.Checked = True
                Else
                    CBPlanchaSuave.Checked = False
                End If
                If CType(o_frmBA.FilaADevolver(7), Boolean) Then
                    CBNoSecadora.Checked = True
                Else
                    CBNoSecadora.Checked = False
                End If
            End If
            o_frmBA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnComposicion_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The form closes without saving anything.
    ''' </summary>
    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEntrada.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closes the form only when the user accepted the check. AñadirTMPTirillas reports its own
    ''' errors, and the form stays open when the row was not saved.
    ''' </summary>
    Private Sub BtnAddTirilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddTirilla.Click
        Dim Rellenado As Boolean
        Rellenado = ComprobarCamposRellenos()
        If Rellenado Then
            AñadirTMPTirillas()
            If TirillaGuardada Then
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The function is declared without As, so it returns Object, which callers assign to Boolean.
    ''' It collects every empty field into one message. If any are empty it asks for confirmation,
    ''' and on Yes it puts numeric placeholders into the empty ids. It returns False when the user
    ''' answers No or an exception occurs.
    ''' </summary>
    Private Function ComprobarCamposRellenos()
        ' Cadena starts as Nothing, and & treats it as an empty string.
        Dim Cadena As String
        Dim Contador As Integer = 0
        Try
            If TxtIdMtrTalla.Text = "" Then
                Cadena = Cadena & " - Talla " & vbCrLf
                Contador = Contador + 1
            End If
            If TxtIdTipComposicion.Text = "" Then
                Cadena = Cadena & " - Composición " & vbCrLf
                Contador = Contador + 1
            End If
            If TxtIdTipTejido.Text = "" Then
                Cadena = Cadena & " - Tejido " & vbCrLf
                Contador = Contador + 1
            End If
            ' Modelo is reported when empty but never given a placeholder, so it is inserted as an
            ' empty string.
            If TxtModelo.Text = "" Then
                Cadena = Cadena & " - Modelo " & vbCrLf
                Contador = Contador + 1
            End If
            If TxtPartida.Text = "" Then
                Cadena = Cadena & " - Partida " & vbCrLf
                Contador = Contador + 1
            End If
            ' The quantity becomes 1 before the user answers, so it stays 1 even when they choose
            ' No.
            If TxtCantidad.Text = "" Then
                TxtCantidad.Text = 1
                Cadena = Cadena & " - Cantidad (1 por defecto)" & vbCrLf
                Contador = Contador + 1
            End If

            If (Contador <> 0) Then 'si se han añadido etiquetas pasamos a comprobar si no tienen info necesaria
                If (MessageBox.Show("Se ha comprobado que va a añadirse las etiquetas sin la siguiente información: " & vbCrLf & vbCrLf & Cadena & vbCrLf & "¿Desea continuar?", "Campos Vacios", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes) Then
                    ' The placeholders are 0 for size, composition and weave and -1 for the lot.
                    ' For example, a blank Partida becomes "-1" and is stored as idPartida -1, not
                    ' the 0 that AñadirTMPTirillas would use. Group, material, type and family are
                    ' not checked here and fall through to that method's defaults.
                    If TxtIdMtrTalla.Text = "" Then
                        TxtIdMtrTalla.Text = 0
                    End If
                    If TxtIdTipComposicion.Text = "" Then
                        TxtIdTipComposicion.Text = 0
                    End If
                    If TxtIdTipTejido.Text = "" Then
                        TxtIdTipTejido.Text = 0
                    End If
                    If TxtPartida.Text = "" Then
                        TxtPartida.Text = -1
                    End If
                    ComprobarCamposRellenos = True
                Else
                    ComprobarCamposRellenos = False
                End If
            Else 'sin problemas con los datos de la etiueta se añade
                ' When nothing is missing the method returns True without prompting.
                ComprobarCamposRellenos = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarCamposRellenos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ComprobarCamposRellenos = False
            'Curar en salud, si pasa algo malo que no salga una y si salen mas de una no es la soluión mucho mejo pal muchacho
        End Try

    End Function
    Private Sub AñadirTMPTirillas()
        Dim dtAux As New DataTable
        Dim Cantidad As Integer
        Dim idMaterial As Integer
        Dim idMtrGrupoTalla As Integer
        Dim idTipTejido As Integer
        Dim idTipComposicion As Integer
        Dim Partida As Integer
        Dim idMtrTalla As Integer
        Dim idMtrFamilia As Integer
        Dim idMtrTipo As Integer
        Dim idTMPTirilla As Integer
        Try
            ' SysObjects is queried for TMPTirillas. When no row comes back, the table is created
            ' with 13 columns and then given a clustered primary key on idTMPTirillas. This must
            ' happen before CalcularIdMaximo reads the table.
            dtAux = negficha.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='TMPTirillas' ", NEGGeneral.General.tipoAcceso.SELECT_)
            If dtAux.Rows.Count <= 0 Then
                negficha.EjecutarSelect("CREATE TABLE [dbo].[TMPTirillas] ( [idTMPTirillas] [int] NOT NULL , [idTipTejido] [int] NULL , [idTipComposicion] [int] NULL , [idMtrGrupoTalla] [int] NULL , [idMtrTalla] [int] NULL , [Modelo] [nvarchar] (50) COLLATE Modern_Spanish_CI_AS NULL , [idPartida] [int] NULL , [Cantidad] [int] NULL , [idMaterial] [int] NULL, [idMtrTipo] [int] NULL , [idMtrFamilia] [int] NULL,  [Fecha] [smalldatetime] NULL,  [Hora] [nvarchar] (50)  COLLATE Modern_Spanish_CI_AS NULL  ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SELECT_)
                negficha.EjecutarSelect("ALTER TABLE [dbo].[TMPTirillas] WITH NOCHECK ADD CONSTRAINT [PK_TMPTirillas] PRIMARY KEY  CLUSTERED (         [idTMPTirillas])  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.SELECT_)
            End If
            ' Because of the primary key, a repeated id makes the insert fail. The failure lands
            ' in the Catch and leaves TirillaGuardada False.
            idTMPTirilla = negficha.CalcularIdMaximo("TMPTirillas", NEGGeneral.General.tipoAcceso.SELECT_)
            ' Each empty box falls back to a default: 0 for the ids, 1 for Cantidad and -1 for
            ' idMaterial. Non-empty text is converted implicitly, so text such as "12a" throws and
            ' no row is inserted.
            If TxtIdTipTejido.Text = "" Then
                idTipTejido = 0
            Else
                idTipTejido = TxtIdTipTejido.Text
            End If
            If TxtIdTipComposicion.Text = "" Then
                idTipComposicion = 0
            Else
                idTipComposicion = TxtIdTipComposicion.Text
            End If
            If TxtIdMtrGrupoTalla.Text = "" Then
                idMtrGrupoTalla = 0
            Else
                idMtrGrupoTalla = TxtIdMtrGrupoTalla.Text
            End If
            If TxtIdMtrTalla.Text = "" Then
                idMtrTalla = 0
            Else
                idMtrTalla = TxtIdMtrTalla.Text
            End If
            If TxtPartida.Text = "" Then
                Partida = 0
            Else
                Partida = TxtPartida.Text
            End If
            If TxtCantidad.Text = "" Then
                Cantidad = 1
            Else
                Cantidad = TxtCantidad.Text
            End If
            If txtIdMaterial.Text = "" Then
                idMaterial = -1
            Else
                idMaterial = txtIdMaterial.Text
            End If
            If TxtIdMtrTipo.Text = "" Then
                idMtrTipo = 0
            Else
                idMtrTipo = TxtIdMtrTipo.Text
            End If
            If TxtIdMtrFamilia.Text = "" Then
                idMtrFamilia = 0
            Else
                idMtrFamilia = TxtIdMtrFamilia.Text
            End If
            ' Fecha is sent as yyyyMMdd, which the server reads the same under any date setting.
            ' Hora is the picker's display text in the current culture's time format. Single
            ' quotes in Modelo are doubled so that they stay inside the SQL literal.
            negficha.EjecutarSQL("INSERT INTO TMPTirillas (idTMPTirillas, idTipTejido, idTipComposicion, idMtrGrupoTalla, idMtrTalla, Modelo, idPartida, Cantidad, idMaterial, idMtrTipo, idMtrFamilia, Fecha, Hora) VALUES (" & _
                                idTMPTirilla & ", " & idTipTejido & ", " & idTipComposicion & ", " & idMtrGrupoTalla & ", " & _
                                    idMtrTalla & ", '" & TxtModelo.Text.Replace("'", "''") & "', " & Partida & ", " & negficha.FormatoSql(Cantidad) & ", " & idMaterial & ", " & idMtrTipo & ", " & idMtrFamilia & ", '" & DTPFecha.Value.ToString("yyyyMMdd") & "', '" & DTPHora.Text & "') ", NEGGeneral.General.tipoAcceso.SELECT_)
            ' This is reached only after EjecutarSQL returns without throwing.
            TirillaGuardada = True
        Catch ex As Exception
            ' The failure is recorded before the message is shown. The caller then keeps the form
            ' and its field values as they are.
            TirillaGuardada = False
            MessageBox.Show(ex.Message, "AñadirTMPTirillas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnTipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTipo.Click
        Try
            ' Each type is paired with each of its families. The columns come back as type id,
            ' type name, family id and family name, matching indexes 0 to 3 below.
            Dim o_frmBA As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.DataTable, "SELECT MtrTipo.idMtrTipo, MtrTipo.Tipo, MtrFamilia.idMtrFamilia, MtrFamilia.Nombre AS Familia " & _
                                                                "FROM MtrTipo INNER JOIN MtrFamilia ON MtrTipo.idMtrTipo = MtrFamilia.idMtrTipo", "Seleccione una talla", "MtrTalla")
            o_frmBA.ShowDialog(Me)
            If Not IsNothing(o_frmBA.FilaADevolver) Then
                TxtIdMtrTipo.Text = o_frmBA.FilaADevolver(0).ToString
                TxtDesMtrTipo.Text = o_frmBA.FilaADevolver(1).ToString
                TxtIdMtrFamilia.Text = o_frmBA.FilaADevolver(2).ToString
                TxtDesMtrFamilia.Text = o_frmBA.FilaADevolver(3).ToString
            End If
            o_frmBA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnTipo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' This runs the same check and insert as BtnAddTirilla_Click, but on success it clears the
    ''' fields and keeps the form open for the next row.
    ''' </summary>
    Private Sub BtnNuevoReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevoReg.Click
        Dim Rellenado As Boolean
        Rellenado = ComprobarCamposRellenos()
        If Rellenado Then
            AñadirTMPTirillas()
            If TirillaGuardada Then
                LimpiarCasillas()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every text box that the save path reads is cleared. The care check boxes, which are not
    ''' stored in TMPTirillas, and the date and time pickers keep their values for the next row.
    ''' </summary>
    Private Sub LimpiarCasillas()
        TxtAbreviatura.Text = ""
        TxtCantidad.Text = ""
        txtDesMaterial.Text = ""
        TxtDesMtrFamilia.Text = ""
        TxtDesMtrGrupoTalla.Text = ""
        TxtDesMtrTipo.Text = ""
        TxtDesTipComposicion.Text = ""
        TxtDesTipTejido.Text = ""
        txtIdMaterial.Text = ""
        TxtIdMtrFamilia.Text = ""
        TxtIdMtrGrupoTalla.Text = ""
        TxtIdMtrTalla.Text = ""
        TxtIdMtrTipo.Text = ""
        TxtIdTipComposicion.Text = ""
        TxtIdTipTejido.Text = ""
        TxtModelo.Text = ""
        TxtPartida.Text = ""
    End Sub
#End Region
End Class
