/*
 * Holds the agenda form's layout, its shared state and the loading and coloring of the day's
 * appointments. The constructor that takes a user id resolves IdPersonalAgenda through CfgUsuario.
 * On Load, CargarCitasDiaActual queries the appointments with parameters, binds them to the two
 * grids, and ColoreaCitas colors the rows by their Leido and Confirmado flags. A double click on
 * the day grid sets IdCitaActual and calls EditarCita in the other part of the class. That part
 * also reads fields declared here, such as idCitaCopiar, cortar and idNuevoAgeDiario.
 */
using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;
using Microsoft.VisualBasic.CompilerServices;

namespace PREAgenda
{
    // La otra mitad de Agenda_T_Comunicacion: los controles y las variables que usa la región de
    // funciones (Agenda_T_Comunicacion.Citas.cs), la carga de las citas del día y su color.
    public partial class Agenda_T_Comunicacion : Form
    {
        #region Variables
        /// <summary>
        /// Runs the SQL text and computes new ids for the other part of the class; inside the class
        /// the name NEGFichas refers to this field.
        /// </summary>
        protected NEGFichas.General NEGFichas = new NEGFichas.General();
        /// <summary>
        /// Stays 0 when the form is built without a user or the user has no personal id.
        /// </summary>
        public int IdPersonalAgenda;
        /// <summary>
        /// Set from the focused day-grid row before EditarCita, and read by CargarBntRelaciones and
        /// EditarCita.
        /// </summary>
        public int IdCitaActual;
        // Día mostrado, como texto dd/MM/yyyy.
        public string DiaActual = DateTime.Today.ToString("dd/MM/yyyy");
        // Nombre de la aplicación (EVDELIA, NOVAGOLD): decide qué relaciones se copian al pegar.
        public string aplicacion = Convert.ToString(System.Reflection.Assembly.GetEntryAssembly()?.GetName().Name);
        /// <summary>
        /// Replaced, not refilled, by each CargarCitasDiaActual, so views taken from an earlier
        /// table no longer match the grids.
        /// </summary>
        protected DataTable DTCitas = new DataTable();
        protected DataTable dtGridCitasAnt = new DataTable();
        protected DataTable DtLeyendas = new DataTable();
        protected DataTable DtUsuarios = new DataTable();
        // Cita copiada o cortada, con sus fechas, para PegarCita.
        protected int idCitaCopiar;
        /// <summary>
        /// Set by PegarCita before the relation copies, which write it as their appointment id.
        /// </summary>
        protected int idNuevoAgeDiario;
        /// <summary>
        /// When true, the next PegarCita moves the appointment instead of copying it.
        /// </summary>
        protected bool cortar;
        protected string fecInicioCita = "";
        protected string fecFinCita = "";
        #endregion

        public Agenda_T_Comunicacion()
        {
            InitializeComponent();
        }

        // Como la abre el menú (CrearEnsamblado, con el usuario): la agenda es la del personal del usuario.
        public Agenda_T_Comunicacion(int idUsuario) : this()
        {
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("idUsuario", idUsuario);
            DataTable dt = conexion.CargarDataTable("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario = @idUsuario", DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.S);
            // With no matching row or a NULL idPersonal, IdPersonalAgenda keeps 0.
            if (dt.Rows.Count > 0 && dt.Rows[0][0] != DBNull.Value) IdPersonalAgenda = Convert.ToInt32(dt.Rows[0][0]);
        }

        // Al abrirse, las citas del día; un doble clic en una cita abre su ficha.
        private void Agenda_T_Comunicacion_Load(object sender, EventArgs e)
        {
            CargarCitasDiaActual();
            ColoreaCitas(GVCitas);
            ColoreaCitas(GVCitasAnt);
        }

        private void GCCitas_DoubleClick(object sender, EventArgs e)
        {
            // A negative handle means no data row is focused, for example in an empty grid, so
            // nothing is opened.
            if (GVCitas.FocusedRowHandle < 0) return;
            IdCitaActual = Convert.ToInt32(GVCitas.GetRowCellValue(GVCitas.FocusedRowHandle, "idAgeDiario"));
            EditarCita(false);
        }

        // Citas del día de IdPersonalAgenda (DTCitas) y las de días siguientes cuyo aviso
        // (DiasAntelacion) ya ha llegado (dtGridCitasAnt). Las 7 primeras columnas son las de AgeDiario,
        // en el orden en que las lee la ficha de la cita.
        private void CargarCitasDiaActual()
        {
            // The constant ends in "AND " so that each query appends its own date condition after
            // the person filter.
            const string columnas = "SELECT AgeDiario.idAgeDiario, AgeDiario.Descripcion, AgeDiario.Fecha, AgeDiario.HoraInicio, AgeDiario.HoraFinal, " +
                "AgeDiario.idClasificacionAgeDiario, AgeDiario.idTipEstadoDia, AgeDiario.Asunto, RLAgePer.Propietario, RLAgePer.Leido, RLAgePer.Confirmado " +
                "FROM AgeDiario INNER JOIN RLAgePer ON AgeDiario.idAgeDiario = RLAgePer.idAgeDiario WHERE RLAgePer.idPersonal = @idPersonal AND ";
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("idPersonal", IdPersonalAgenda);
            // The same connection and parameters serve both queries; the day is passed as a date
            // parsed from DiaActual's text.
            conexion.AgregarParametro("dia", Conversions.ToDate(DiaActual));
            DTCitas = conexion.CargarDataTable(columnas + "AgeDiario.Fecha = @dia ORDER BY AgeDiario.HoraInicio");
            // A later appointment appears once its advance-notice window reaches the day. Example:
            // with Fecha 10 days ahead and DiasAntelacion 3, Fecha minus 3 is still 7 days ahead,
            // so it stays hidden until 3 days before.
            dtGridCitasAnt = conexion.CargarDataTable(columnas + "AgeDiario.Fecha > @dia AND DATEADD(day, -AgeDiario.DiasAntelacion, AgeDiario.Fecha) <= @dia ORDER BY AgeDiario.Fecha, AgeDiario.HoraInicio");
            GCCitas.DataSource = DTCitas;
            GCCitasAnt.DataSource = dtGridCitasAnt;
        }

        // Como los botones del personal de una cita: confirmada en azul, leída en verde, sin leer en salmón.
        private void ColoreaCitas(GridView vista)
        {
            // Clearing first keeps repeated calls from stacking duplicate conditions; if either
            // flag column is missing, the view is left without colors.
            vista.FormatConditions.Clear();
            if (vista.Columns["Leido"] == null || vista.Columns["Confirmado"] == null) return;
            // ApplyToRow paints the whole row rather than only the Leido or Confirmado cell.
            StyleFormatCondition sinLeer = new StyleFormatCondition(FormatConditionEnum.Equal, vista.Columns["Leido"], null, false) { ApplyToRow = true };
            sinLeer.Appearance.BackColor = Color.LightSalmon;
            StyleFormatCondition leida = new StyleFormatCondition(FormatConditionEnum.Equal, vista.Columns["Leido"], null, true) { ApplyToRow = true };
            leida.Appearance.BackColor = Color.LightGreen;
            StyleFormatCondition confirmada = new StyleFormatCondition(FormatConditionEnum.Equal, vista.Columns["Confirmado"], null, true) { ApplyToRow = true };
            confirmada.Appearance.BackColor = Color.LightSkyBlue;
            vista.FormatConditions.AddRange(new StyleFormatCondition[] { sinLeer, leida, confirmada });
        }

        // Copia a la cita pegada (idNuevoAgeDiario) los proyectos de la cita copiada, como las demás relaciones.
        private void PegarCita_ProyectosRelacionados()
        {
            // Unlike the other relation copies, the values travel as parameters on one connection.
            // A new RLAgePry id is computed for each row before its insert.
            try
            {
                DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
                conexion.AgregarParametro("idCitaCopiar", idCitaCopiar);
                conexion.AgregarParametro("idNuevoAgeDiario", idNuevoAgeDiario);
                DataTable dt = conexion.CargarDataTable("SELECT idPryGestion FROM RLAgePry WHERE idAgeDiario=@idCitaCopiar");
                foreach (DataRow fila in dt.Rows)
                {
                    conexion.AgregarParametro("idRLAgePry", NEGFichas.CalcularIdMaximo("RLAgePry"));
                    conexion.AgregarParametro("idPryGestion", fila[0]);
                    conexion.EjecutarSQL("INSERT INTO RLAgePry VALUES (@idRLAgePry, @idNuevoAgeDiario, @idPryGestion)");
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "PegarCita_ProyectosRelacionados", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }

        /// <summary>
        /// Builds the layout. The BntRelaciones group keys created here are the names
        /// CargarBntRelaciones and CargarLeyendasUsuario index by. Here only GCCitas gets a
        /// DoubleClick handler.
        /// </summary>
        private void InitializeComponent()
        {
            this.SplitContainer1 = new SplitContainer();
            this.SplitContainer2 = new SplitContainer();
            this.Calendario = new Pabo.Calendar.MonthCalendar();
            this.BntRelaciones = new Janus.Windows.ButtonBar.ButtonBar();
            this.GCCitas = new GridControl();
            this.GVCitas = new GridView();
            this.GCCitasAnt = new GridControl();
            this.GVCitasAnt = new GridView();
            this.SplitContainer1.SuspendLayout();
            this.SplitContainer2.SuspendLayout();
            this.SuspendLayout();
            //
            // SplitContainer1: calendario y relaciones a la izquierda, citas a la derecha
            //
            this.SplitContainer1.Dock = DockStyle.Fill;
            this.SplitContainer1.FixedPanel = FixedPanel.Panel1;
            this.SplitContainer1.Name = "SplitContainer1";
            this.SplitContainer1.Panel1.Controls.Add(this.BntRelaciones);
            this.SplitContainer1.Panel1.Controls.Add(this.Calendario);
            this.SplitContainer1.Panel2.Controls.Add(this.SplitContainer2);
            this.SplitContainer1.Size = new Size(984, 662);
            this.SplitContainer1.SplitterDistance = 240;
            //
            // Calendario
            //
            this.Calendario.Dock = DockStyle.Top;
            this.Calendario.Name = "Calendario";
            this.Calendario.Size = new Size(240, 200);
            //
            // BntRelaciones: un grupo por relación de la cita y las leyendas del usuario
            //
            this.BntRelaciones.Dock = DockStyle.Fill;
            this.BntRelaciones.Name = "BntRelaciones";
            foreach (string grupo in new string[] { "Personal", "Clientes", "Proveedores", "Proyectos", "Residentes", "LeyendaPersonalizada" })
                this.BntRelaciones.Groups.Add(new Janus.Windows.ButtonBar.ButtonBarGroup(grupo) { Key = grupo });
            //
            // SplitContainer2: citas del día arriba, citas con antelación abajo
            //
            this.SplitContainer2.Dock = DockStyle.Fill;
            this.SplitContainer2.Name = "SplitContainer2";
            this.SplitContainer2.Orientation = Orientation.Horizontal;
            this.SplitContainer2.Panel1.Controls.Add(this.GCCitas);
            this.SplitContainer2.Panel2.Controls.Add(this.GCCitasAnt);
            this.SplitContainer2.Size = new Size(740, 662);
            this.SplitContainer2.SplitterDistance = 420;
            //
            // GCCitas / GVCitas
            //
            this.GCCitas.Dock = DockStyle.Fill;
            this.GCCitas.MainView = this.GVCitas;
            this.GCCitas.Name = "GCCitas";
            this.GVCitas.GridControl = this.GCCitas;
            this.GVCitas.Name = "GVCitas";
            this.GVCitas.OptionsBehavior.Editable = false;
            //
            // GCCitasAnt / GVCitasAnt
            //
            this.GCCitasAnt.Dock = DockStyle.Fill;
            this.GCCitasAnt.MainView = this.GVCitasAnt;
            this.GCCitasAnt.Name = "GCCitasAnt";
            this.GVCitasAnt.GridControl = this.GCCitasAnt;
            this.GVCitasAnt.Name = "GVCitasAnt";
            this.GVCitasAnt.OptionsBehavior.Editable = false;
            //
            // Agenda_T_Comunicacion
            //
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(984, 662);
            this.Controls.Add(this.SplitContainer1);
            this.Name = "Agenda_T_Comunicacion";
            this.Text = "Agenda";
            this.Load += new EventHandler(this.Agenda_T_Comunicacion_Load);
            this.GCCitas.DoubleClick += new EventHandler(this.GCCitas_DoubleClick);
            this.SplitContainer1.ResumeLayout(false);
            this.SplitContainer2.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        protected SplitContainer SplitContainer1;
        protected SplitContainer SplitContainer2;
        protected Pabo.Calendar.MonthCalendar Calendario;
        protected Janus.Windows.ButtonBar.ButtonBar BntRelaciones;
        protected GridControl GCCitas;
        protected GridView GVCitas;
        protected GridControl GCCitasAnt;
        protected GridView GVCitasAnt;
    }
}
