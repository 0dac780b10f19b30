using System;
using System.Data;
using System.Windows.Forms;

namespace PREFormFichaAdvGrid {
    public partial class FormFichaAdvGrid : Form {
        public delegate void Event_TBtnAceptar_ClickEventHandler();
        public delegate void Event_TBtnCerrar_ClickEventHandler();

        public enum TipoEspacio : int
        {
            Ocultar = 0,
            Reducido = 1,
            Estandar = 2,
            Doble = 3,
            Triple = 4,
            Cuadrúple = 5,
            Quintuple = 6,
        }

        public enum tipestadoPrincipal : int
        {
            Editar = 0,
            Nuevo = 1,
        }

        public enum tipestadoRelacion : int
        {
            Editar = 0,
            Nuevo = 1,
        }

        private void RedimensionarTabPage()
        {
            try
            {
                //Ajusta el ancho del panel con el valor guardado en el Tag del tabpage
                if (Convert.ToString(JTab.TabPages[tablaRel].Tag) != "")
                {
                    // The Tag of the tab page holds the splitter width as text. A non-numeric or
                    // out-of-range value (for example "-1", which also marks a one-time tab)
                    // throws, the empty catch swallows it, and the splitter keeps its current
                    // width.
                    SplitContainer3.SplitterDistance = Convert.ToInt32(JTab.TabPages[tablaRel].Tag);
                }
                else if (JTab.TabPages[tablaRel].Tag.ToString().ToLower() != tablaRel.ToLower())
                {
                    // An empty Tag falls through to here. Both remaining branches apply the same
                    // default width of 445.
                    SplitContainer3.SplitterDistance = 445;
                }
                else
                {
                    SplitContainer3.SplitterDistance = 445;
                }
            }
            catch (Exception)
            {
            }
        }

        public void NuevaRelacion()
        {
            object campo;
            try
            {
                estadoRelacion = tipestadoRelacion.Nuevo;
                // Passing false locks the grids and side panels while the new row is being filled
                // in.
                deshabilitarControles(false);
                //Variables para la programacion -----------------------------------------------------               
                //Calcula el ID maximo y lo almacena en relacion
                idTablaRel = negFichas.CalcularIdMaximo(tablaRel);

                //Para cargar la relación en la tabla intermedia de las claves ajenas
                negFichas.insertarId(tablaRel, negGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla), idTabla, Convert.ToInt32(idTablaRel));
                //------------------------------------------------------------------
                //cargar el grid
                RefrescarGrid();
                //Seleccionar ultima fila del grid, nuevo registro
                TDBGrid1.Bookmark = TDBGrid1.RowCount - 1;
                //------------------------------------
                //obliga a seleccionar la pagina correspondiente al grid 
                negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, false, true);
                //--------------------------------------------------------
                foreach (object genericControl in JTab.TabPages[tablaRel].Controls)
                {
                    campo = genericControl;
                    if (campo is CLPTextBox.TextBoxEx)
                    {
                        var cajaTexto = ((CLPTextBox.TextBoxEx)campo);
                        // The text box Tag decides what it receives: Tag 0 gets the new related id
                        // and Tag 1 gets the main record id. Any other Tag is left untouched. A
                        // non-numeric Tag throws and is reported by the catch below.
                        if (Convert.ToInt32(cajaTexto.Tag) == 0)
                        {
                            cajaTexto.Text = Convert.ToString(idTablaRel);
                        }
                        else if (Convert.ToInt32(cajaTexto.Tag) == 1)
                        {
                            cajaTexto.Text = Convert.ToString(idTabla);
                        }
                    }
                }
            }
            //-------------------------
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "NuevaRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        private void eliminarRelacion(bool tablaPrincipal)
        {
            try
            {
                if (tablaPrincipal == false)
                {
                    // The agenda entries are removed after the row, using the same idTablaRel. The
                    // grid refresh must come last because it rebuilds dt.
                    negGeneral.EliminarRelacion(tablaRel, Convert.ToInt64(idTablaRel), -1);

                    // Elimina las Citas de la Agenda con esta relacion
                    EliminarCitaAgenda();

                    RefrescarGrid();
                }
                else
                {
                    // Deleting the main record does not refresh the related grid or touch agenda
                    // entries.
                    negGeneral.EliminarRelacion(negGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla), idTabla, -1);
                }
                negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, true, false);
            }
            catch (Exception ex)
            {
                // Any exception here, not only a missing selection, is shown as this selection
                // warning and the original message is discarded.
                MessageBox.Show("Tiene que seleccionar una relación para poder borrarla", "Eliminar relación", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
        }

        public void editarRelacion()
        {
            try
            {
                // With an empty grid nothing changes and the state is not switched to Editar.
                if (TDBGrid1.RowCount > 0)
                {
                    estadoRelacion = tipestadoRelacion.Editar;
                    //Valor PK
                    idTablaRel = TDBGrid1[TDBGrid1.Row, 0];
                    //Cargar Datos
                    negFichas.EditarRelacion((JTab), dt, TDBGrid1, tablaRel);
                    //--------------------------------------------------------
                    negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, false, false);
                    //--------------------------------
                    negFichas.ManejoBotonesFicha(btnAceptar, btnCancelar, btnNuevaRela, NEGFichas.General.estadoBotones.Enabled);
                    deshabilitarControles(false);
                }
            }
            //Error para evitar caida
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "editarRelacion", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        public void RefrescarDiseñoGrid(int pidConsulta)
        {
            try
            {
                // This overload looks the view up by query id. RefrescarGrid uses the overload
                // keyed by table name.
                IdConDiseño = negGeneral.TieneVista(idUsuario, Name, pidConsulta);

                if (IdConDiseño > 0)
                {
                    // Método que lee el fichero de la BBDD y lo guarda en la carpeta Temporales de la carpeta de recursos
                    LeerFicheroBBDD(IdConDiseño);

                    // Método que utiliza el fichero de Design para dar el formato al Grid
                    CargarDiseñoGrid(IdConDiseño);
                    // Example caption: with 120 loaded rows and 15 left after the layout filter,
                    // the text reads "<view> : Filas Totales 120 Filas Filtradas : 15".
                    TDBGrid1.Splits[0].Caption = DimeNombreVistaActual() + " : Filas Totales " + dt.Rows.Count
                        + " Filas Filtradas : " + TDBGrid1.RowCount;
                }
                else
                {
                    negGeneral.CargarEstilosGridNaranja(TDBGrid1);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Refrescar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        public void RefrescarGrid()
        {
            try
            {
                // dt is replaced on every call, so any row index taken earlier from dt must be
                // read again afterwards.
                dt = negGeneral.CargarGrid(TDBGrid1, Name.ToString(), NEGGeneral.General.tipoConsulta.campo, NEGGeneral.General.tipoAcceso.Extendido, idTabla, tablaRel, idUsuario, true);
                // Tambien se carga en el Tab Informes para conocer el Total que se ha cargado
                NFA.CargarGrid(GCF, Name.ToString(), NEGGeneral.General.tipoConsulta.campo, NEGGeneral.General.tipoAcceso.Extendido, idTabla, tablaRel, idUsuario, true);
                // Este método comprueba si existen diseños de cuadrículas y devuelve el ID correspondiente al estilo de Grid
                IdConDiseño = negGeneral.TieneVista(idUsuario, tablaRel, Name);


                if (IdConDiseño > 0)
                {
                    // Método que lee el fichero de la BBDD y lo guarda en la carpeta Temporales de la carpeta de recursos
                    LeerFicheroBBDD(IdConDiseño);

                    // Método que utiliza el fichero de Design para dar el formato al Grid
                    CargarDiseñoGrid(IdConDiseño);
                    // The caption is built after the layout is applied, so the filtered count
                    // reflects the layout's filters.
                    TDBGrid1.Splits[0].Caption = DimeNombreVistaActual() + " : Filas Totales " + dt.Rows.Count
                        + " Filas Filtradas : " + TDBGrid1.RowCount;
                }
                else
                {
                    negGeneral.CargarEstilosGridNaranja(TDBGrid1);
                    // Without a saved view, the caption shows the external table name from column
                    // 1 of the side list.
                    TDBGrid1.Splits[0].Caption = nomTablaRelExt + "  : Filas Totales " + dt.Rows.Count + " Filas Filtradas : " + TDBGrid1.RowCount;
                }

            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Refrescar Grid", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        private string DimeNombreVistaActual()
        {
            string functionReturnValue = null;
            try
            {
                DataTable dt = new DataTable();
                // IdConDiseño is an int, so the concatenation produces only a numeric literal.
                dt = negFichas.EjecutarSelect("SELECT NombreDiseño FROM CONDISEÑO WHERE IDCONDISEÑO=" + IdConDiseño + "");
                if (dt.Rows.Count > 0)
                {
                    // With no matching design this returns null, and the caption then starts with
                    // an empty name.
                    functionReturnValue = Convert.ToString(dt.Rows[0][0]);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Dime Nombre Vista Actual", MessageBoxButtons.OK, MessageBoxIcon.Information);
                functionReturnValue = "Error al Recuperar la Vista";
            }
            return functionReturnValue;
        }

        /// <summary>
        /// This doubles single quotes for SQL literals, so O'Neil becomes O''Neil. A null value
        /// becomes an empty string.
        /// </summary>
        private static string EscaparSql(string valor)
        {
            return (valor ?? "").Replace("'", "''");
        }

        /// <summary>
        /// The result is a boxed bool when a predefined view exists and null when none exists, so
        /// callers must handle three outcomes.
        /// </summary>
        private object TieneVista()
        {
            int intVistaAplicarPorDefecto = 0;
            string strSQL = "Select  idConDiseño  FROM ConDiseño  WHERE idCfgUsuario=" + idUsuario
                + " AND NombreFormulario='" + EscaparSql(Name) + "' "
                + "       AND NombreCaso ='" + EscaparSql(tablaRel) + "'  AND Predefinida=1";
            if (negFichas.EjecutarSelect(strSQL).Rows.Count > 0)
            {
                //Guardar el Id del diseño
                intVistaAplicarPorDefecto = Convert.ToInt32(negFichas.EjecutarSelect(strSQL).Rows[0][0]);

                if (intVistaAplicarPorDefecto.ToString() == "")
                {
                    negGeneral.CargarEstilosGridNaranja(TDBGrid1);
                    return false;
                }
                LeerFicheroBBDD(intVistaAplicarPorDefecto);
                CargarDiseñoGrid(intVistaAplicarPorDefecto);
                return true;
            }
            else
            {
                return null;
            }
        }

        private void LeerFicheroBBDD(int idConDiseño)
        {
            try
            {
                //Primero se comprueba si existe el fichero para no volver a crear el fichero con la BBDD

                if (!System.IO.File.Exists(Application.StartupPath + "\\RECURSOS\\TMP\\TMPDiseño_" + Convert.ToString(idConDiseño) + ".xml"))
                {
                    // This throws if the design id has no row. The catch shows the message and no
                    // file is written.
                    Byte[] datosDiseño = (byte[])(negFichas.EjecutarSelect(" SELECT Diseño  FROM ConDiseño  WHERE idConDiseño=" + idConDiseño + "").Rows[0]["Diseño"]);

                    long LArrayLen = datosDiseño.Length;
                    string path = Application.StartupPath + "\\RECURSOS\\TMP\\TMPDiseño_" + Convert.ToString(idConDiseño) + ".xml";
                    System.IO.FileStream fs = new System.IO.FileStream(path, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write);
                    fs.Write(datosDiseño, 0, Convert.ToInt32(LArrayLen));
                    fs.Close();
                    fs = null;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "LeerFicheroBBDD", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        private void CargarDiseñoGrid(int pidCondiseño)
        {
            string NombreColumna;
            try
            {
                // The path must match the one written by LeerFicheroBBDD exactly, or the layout
                // load fails and is reported in the catch.
                TDBGrid1.LoadLayout(Application.StartupPath + "\\RECURSOS\\TMP\\TMPDiseño_" + Convert.ToString(pidCondiseño) + ".xml");
                for (int i = 0; i <= TDBGrid1.Columns.Count - 1; i++)
                {
                    if (TDBGrid1.Columns[i].FilterText != "")
                    {
                        NombreColumna = TDBGrid1.Columns[i].FilterText;
                        TDBGrid1.Columns[i].FilterText = NombreColumna;
                    }
                    else
                    {
                        NombreColumna = TDBGrid1.Columns[i].FilterText;
                        TDBGrid1.Columns[i].FilterText = NombreColumna;
                    }
                    // The grid is refreshed once per column, so the cost grows with the number of
                    // columns.
                    TDBGrid1.Refresh();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "CargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        public void deshabilitarControles(bool estado)
        {
            // The same flag drives both grids and both left panels. True restores navigation after
            // an edit or new row.
            TDBGrid1.Enabled = estado;
            TDBGridBTN.Enabled = estado;
            SplitContainer2.Panel1.Enabled = estado;
            SplitContainer1.Panel1.Enabled = estado;
        }

        public void MostrarVistaPrevia()
        {
            try
            {
                //si las filas que carga el Jtab para visualizar es mayor que 0 llama al sp que muestra una vista previa del Tabpage
                if (TDBGrid1.RowCount > 0)
                {
                    idTablaRel = TDBGrid1[TDBGrid1.Row, 0];
                    negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, true, false);
                }
            }
            catch (Exception ex)
            {
            }
        }

        /// <summary>
        /// Order matters. The security table and user id are stored first because the side list,
        /// permissions and reports all read them. Metodo_TDBGridBTN_Click must run before
        /// ComprobarSeguridad so that tablaRel is set.
        /// </summary>
        public void CargaFormulario(DataTable dtSeguridadUsuario, int idUsuarioActual)
        {
            try
            {
                //Se recoge los datos de la seguridad del usuario
                dtSeguridadUsuarioFicha = dtSeguridadUsuario;
                idUsuario = idUsuarioActual;

                //Se recoge el valor y se asigna al IdCfgCampo de la ficha principal
                EstablecerIdcfgcampo();
                //------------------------

                if (Convert.ToInt32(estadoPrincipal) == (int)tipestadoPrincipal.Nuevo)
                {
                    // A new main record gets its id and an empty row immediately, so related rows
                    // created later can link to an existing key.
                    idTabla = negFichas.CalcularIdMaximo(negGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla));
                    negFichas.insertarId(negGeneral.DameNombres(Name.ToString(), NEGGeneral.General.tipNombre.Tabla), idTabla);
                }

                //------------------------------------------------------------------------
                //recuperar datos de tabla principal y rellenar la ficha con ellos
                negFichas.RellenarText(this, idTabla);
                //------------------------------------------------------------------------

                //Rellenar Grid de botones
                negFichas.CargarGridBTN(TDBGridBTN, "", "op" + negGeneral.DameNombres(this.Name.ToString(), NEGGeneral.General.tipNombre.Tabla), dtSeguridadUsuarioFicha);

                //obtiene el nombre(referencia) de la tabla principal del formulario
                tabla = negGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla);

                //Rellenar Grid con los datos de la Tabla relacionada
                TDBGridBTN.Splits[0].FetchRowStyles = true;

                //Pasar el parametro 
                Metodo_TDBGridBTN_Click();

                //-------------------------------------------------------------------------------------
                //Comprueba los permisos
                negFichas.ComprobarSeguridad(dtSeguridadUsuarioFicha, tablaRel);

                //------------------------------------------------------------------
                //Recoge en la variable el IdCfgCampoRel que servira para cargar los informes
                idCfgCampoRel = Convert.ToInt32(TDBGridBTN.Columns[2].CellText(TDBGridBTN.Row));
                //Obliga a cargar los informes de LR y controla que si no hay registros no se le pueda pasar ese valor a los registros

                CargarInformes();
                // This is set after the reports load, because CargarInformes clears and rebuilds
                // the menu items.
                this.CmTBtnImprimir.RenderMode = ToolStripRenderMode.ManagerRenderMode;
                this.CMTbtnImprimirCuadricula.RenderMode = ToolStripRenderMode.ManagerRenderMode;
            }
            //-------------------------
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Cargar Formulario", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        /// <summary>
        /// Recoge el valor y se asigna al IdCfgCampo de la ficha principal
        /// </summary>
        private void EstablecerIdcfgcampo()
        {
            try
            {
                // Only a SqlException is caught here. An empty result throws an index exception,
                // which reaches the catch in CargaFormulario and leaves idCfgCampo unchanged.
                idCfgCampo = Convert.ToInt32(negFichas.EjecutarSelect(" Select idCfgCampo FROM CfgCampo  WHERE NombreInterno='op" + EscaparSql(negGeneral.DameNombres(this.Name, NEGGeneral.General.tipNombre.GRID)) + "' ",
                    NEGGeneral.General.tipoAcceso.Form).Rows[0][0]);
            }
            catch (System.Data.SqlClient.SqlException ex)
            {
                // -1 marks an unknown field id. It is later passed to the alert forms as is.
                idCfgCampo = -1;
                MessageBox.Show(ex.Message, "DevolverIdcfgcampo", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        private void ManejarBotonesBarra()
        {
            //Habilitar los botones de la barra del Grid superior
            if (TDBGrid1.Splits[0].Rows.Count >= 1)
            {
                if (TBtnEditar.Enabled == false)
                    TBtnEditar.Enabled = true;
                if (TBtnEliminar.Enabled == false)
                    TBtnEliminar.Enabled = true;
            }
            else
            {
                if (TBtnEditar.Enabled == true)
                    TBtnEditar.Enabled = false;
                if (TBtnEliminar.Enabled == true)
                {
                    TBtnEliminar.Enabled = false;
                }
            }
        }

        private void Metodo_TDBGridBTN_Click()
        {
            // Column 0 holds the internal table name, which is also the tab page key. Column 1
            // holds the display name.
            tablaRel = TDBGridBTN.Columns[0].CellText((TDBGridBTN.Row));
            NombreTablaRelSel = TDBGridBTN.Columns[0].CellText((TDBGridBTN.Row));
            idCfgCampoRel = Convert.ToInt32(TDBGridBTN.Columns[2].CellText((TDBGridBTN.Row)));
            //-------------------
            TDBGridBTN.SelectedRows.Clear();
            // An empty table name leaves the form untouched.
            if (NombreTablaRelSel != "")
            {
                tablaRel = TDBGridBTN.Columns[0].CellText((TDBGridBTN.Row));
                nomTablaRelExt = TDBGridBTN.Columns[1].CellText((TDBGridBTN.Row));
                NombreTablaRelSel = TDBGridBTN.Columns[0].CellText((TDBGridBTN.Row));
                try
                {
                    //Para insertar varios registros en la BBDD en la que por porgramacion se implemente
                    estadoRelacion = tipestadoRelacion.Nuevo;
                    //Oculta el jtab padre para que no se de repinton al ir cargnado los distintos tabpages
                    JTab.Visible = false;
                    //Ajusta los anchos del tab padre en función de un valor que esta en el Tag de este
                    RedimensionarTabPage();
                    // Every page is hidden first, so only the selected table's page can end up
                    // visible.
                    for (int i = 0; i <= JTab.TabPages.Count - 1; i++)
                    {
                        //Ocultar todas las hojas menos las que interesan
                        JTab.TabPages[i].TabVisible = false;
                    }
                    //Cargar el grid inferior del Tabpage activo        
                    RefrescarGrid();
                    //Si el valor del tag de la pestaña es distinto de -1(únicavez) se muestra el tabpage
                    if (Convert.ToString(JTab.TabPages[tablaRel].Tag) != "-1")
                    {
                        //Ocultar las tabPages que no interesen y mostrar la visibles
                        JTab.TabPages[tablaRel].TabVisible = true;
                        JTab.TabPages[tablaRel].Selected = true;
                        // Visibility is set before MostrarVistaPrevia, which needs the grid
                        // already reloaded into dt.
                        negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, true, false);

                        //Mostrar un tabpage vacio cuando se cargue la aplicación por primera vez y no exista dato
                        MostrarVistaPrevia();

                        //Comprueba los permisos para habilitar botones en caso de que sea un check se le devuelve el id del campo en vez del 0 o 1
                        //ya que en cambio de estado se puede decidir el usuario si quiere o no que pueda ser visto el campo
                        negFichas.ComprobarSeguridad(dtSeguridadUsuarioFicha, tablaRel, TBtnNuevo, TBtnEditar, TBtnEliminar, WORDTStripMItem, EXCELTStripMItem);
                    }
                    CargarInformes();
                    // This runs after the grid refresh because it depends on the loaded row count.
                    DesabilitarNuevo(NombreTablaRelSel);
                }
                catch (Exception ex)
                {
                    MessageBox.Show(ex.Message, "Metodo_TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information);
                }

                //Pintar la Fila Seleccionada del Navegador
                TDBGridBTN.SelectedRows.Add(TDBGridBTN.Row);
                TDBGridBTN.RefreshRow();
            }
        }

        /// <summary>
        /// Callers supply the table names directly. idCfgCampoRel is still read from the side
        /// list's current row, so that row should correspond to pTablaMostrarInt.
        /// </summary>
        protected void Metodo_TDBGridBTN_Click(string pTablaMostrarInt, string pTablaMostrarExt)
        {
            tablaRel = pTablaMostrarInt;
            NombreTablaRelSel = pTablaMostrarInt;
            idCfgCampoRel = Convert.ToInt32(TDBGridBTN.Columns[2].CellText((TDBGridBTN.Row)));
            //-------------------
            TDBGridBTN.SelectedRows.Clear();
            if (NombreTablaRelSel != "")
            {
                tablaRel = pTablaMostrarInt;
                nomTablaRelExt = pTablaMostrarExt;
                NombreTablaRelSel = pTablaMostrarInt;
                try
                {
                    //Para insertar varios registros en la BBDD en la que por porgramacion se implemente
                    estadoRelacion = tipestadoRelacion.Nuevo;
                    //Oculta el jtab padre para que no se de repinton al ir cargnado los distintos tabpages
                    JTab.Visible = false;
                    //Ajusta los anchos del tab padre en función de un valor que esta en el Tag de este
                    RedimensionarTabPage();
                    for (int i = 0; i <= JTab.TabPages.Count - 1; i++)
                    {
                        //Ocultar todas las hojas menos las que interesan
                        JTab.TabPages[i].TabVisible = false;
                    }
                    //Cargar el grid inferior del Tabpage activo        
                    RefrescarGrid();
                    //Si el valor del tag de la pestaña es distinto de -1(únicavez) se muestra el tabpage
                    if (Convert.ToString(JTab.TabPages[tablaRel].Tag) != "-1")
                    {
                        //Ocultar las tabPages que no interesen y mostrar la visibles
                        JTab.TabPages[tablaRel].TabVisible = true;
                        JTab.TabPages[tablaRel].Selected = true;
                        negFichas.TabVisible((JTab), dt, TDBGrid1, tablaRel, true, false);

                        //Mostrar un tabpage vacio cuando se cargue la aplicación por primera vez y no exista dato
                        MostrarVistaPrevia();

                        //Comprueba los permisos para habilitar botones en caso de que sea un check se le devuelve el id del campo en vez del 0 o 1
                        //ya que en cambio de estado se puede decidir el usuario si quiere o no que pueda ser visto el campo
                        negFichas.ComprobarSeguridad(dtSeguridadUsuarioFicha, tablaRel, TBtnNuevo, TBtnEditar, TBtnEliminar, WORDTStripMItem, EXCELTStripMItem);
                    }
                    CargarInformes();
                    DesabilitarNuevo(NombreTablaRelSel);
                }
                catch (Exception ex)
                {
                    MessageBox.Show(ex.Message, "Metodo_TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information);
                }

                //Pintar la Fila Seleccionada del Navegador
                TDBGridBTN.SelectedRows.Add(TDBGridBTN.Row);
                TDBGridBTN.RefreshRow();
            }
        }

        private void CargarInformes()
        {
            NEGInforme.General NGestorInformes = new NEGInforme.General();
            //Antes de llamar a este método se borra cualquier resto que pueda quedar de llamar al Gestor
            CmTBtnImprimir.Items.Clear();
            NGestorInformes.CargarInformes(idCfgCampoRel, CmTBtnImprimir);
        }

        /// <summary>
        /// Metodo que envia mensajes a la Agenda
        /// </summary>
        private void InsertarCitasAgenda()
        {
            NEGAgenda.General NAgenda = new NEGAgenda.General();
            try
            {
                //Ultimo paramentro de la funcion infica la ruta de donde se llama el metodo
                NAgenda.EnviarMensajes(idCfgCampoRel, idUsuario, idTabla, Convert.ToInt32(idTablaRel), tablaRel, Name);
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.Message, "InsertarCitasAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }
        /// <summary>
        /// Metodo que elimina los mensajes de la Agenda
        /// </summary>
        private void EliminarCitaAgenda()
        {
            NEGAgenda.General NAgenda = new NEGAgenda.General();
            try
            {
                // Agenda entries are matched by related id and table name, so this must run before
                // idTablaRel changes.
                NAgenda.EliminarMensajes(Convert.ToInt32(idTablaRel), tablaRel);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "EliminarCitaAgenda", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        private void TBtnGuardar_Click(object sender, EventArgs e)
        {
            MetodoBotonAceptar();
        }

        //Nueva Metodología
        private void MetodoBotonAceptar()
        {
            //Si el estado es nuevo lo cambia a editar
            //Esto se realiza también para que en el caso que la ficha llame a la ficha avanzada con las relaciones
            //Obligue a grabar la ficha anterior
            estadoPrincipal = tipestadoPrincipal.Editar;
            //Aqui obliga a actualizar la tabla padre----------------------------

            negFichas.GrabarDatos(idTabla, "text", negGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla), "campopadre", SplitContainer2, Name.ToString());
        }

        private void DesabilitarNuevo(string pNombreTablaRelSel)
        {
            try
            {
                // Tables whose name contains ANEXO allow a single row: New is enabled only while
                // the grid is empty, and the relation button is always off.
                if (pNombreTablaRelSel.ToUpper().Contains("ANEXO"))
                {
                    // A negative RowCount matches neither branch and leaves New unchanged.
                    if (TDBGrid1.RowCount >= 1)
                    {
                        TBtnNuevo.Enabled = false;
                    }
                    else if (TDBGrid1.RowCount == 0)
                    {
                        TBtnNuevo.Enabled = true;
                    }
                    btnNuevaRela.Enabled = false;
                }
                else
                {
                    btnNuevaRela.Enabled = true;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "DesabilitarNuevo", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        private void CmTBtnAvisos_ItemClicked(object sender, System.Windows.Forms.ToolStripItemClickedEventArgs e)
        {
            string operador = e.ClickedItem.Name.ToUpper();
            // Menu items are matched by their upper-cased Name, so renaming an item in the
            // designer breaks the match. Other items do nothing.
            if (operador == "NUEVOTSTRIPMITEM")
            {
                // Both alert forms receive the main record id and idCfgCampo, which is -1 if the
                // field lookup failed.
                PREFormAviso.frmAviso FrmAviso = new PREFormAviso.frmAviso(idTabla, idCfgCampo);
                FrmAviso.ShowDialog(this);
            }
            else if (operador == "GESTIONTSTRIPMITEM")
            {
                PREFormAviso.frmGestionAviso FrmGestionAviso = new PREFormAviso.frmGestionAviso(idTabla, idCfgCampo);
                FrmGestionAviso.ShowDialog(this);
            }
        }

        private void TBtnAvisos_Click(object sender, EventArgs e)
        {
            // The alerts menu opens at the mouse position, not under the button.
            CmTBtnAvisos.Show(System.Windows.Forms.Cursor.Position);
        }
    }
}
