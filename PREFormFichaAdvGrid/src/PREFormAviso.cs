/*
 * Creates and lists reminders for one record, kept as appointments in the agenda table AgeDiario.
 * Avisos.NombreTabla turns the field id into the related table name, and both forms use it, so the
 * rows frmAviso inserts match the idTablaRel and NomTablaRel filter that frmGestionAviso queries.
 * frmAviso writes one row and closes with OK only after the insert succeeds. frmGestionAviso loads
 * the matching rows when it opens, and after each delete it reloads them.
 */
using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace PREFormAviso {
    // Avisos de un registro: citas de la agenda (AgeDiario) enlazadas al registro por idTablaRel y
    // NomTablaRel, como las que escribe y borra NEGAgenda. La tabla es el NombreInterno del campo
    // (idCfgCampo) sin el prefijo "op".
    internal static class Avisos {
        /// <summary>
        /// The "op" check ignores case, so "opClientes" and "OPClientes" both give "Clientes". A
        /// name without the prefix is returned unchanged, and an unknown idCfgCampo gives "".
        /// </summary>
        internal static string NombreTabla(int idCfgCampo)
        {
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("idCfgCampo", idCfgCampo);
            DataTable dt = conexion.CargarDataTable("SELECT NombreInterno FROM CfgCampo WHERE idCfgCampo=@idCfgCampo",
                DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.S);
            string nombre = dt.Rows.Count > 0 ? dt.Rows[0][0].ToString() : "";
            return nombre.StartsWith("op", StringComparison.OrdinalIgnoreCase) ? nombre.Substring(2) : nombre;
        }
    }

    // Nuevo aviso del registro: asunto, fecha y texto; Aceptar lo guarda en la agenda.
    public class frmAviso : Form {
        private readonly int idTabla;
        private readonly int idCfgCampo;
        private readonly TextBox txtAsunto = new TextBox();
        private readonly DateTimePicker dtpFecha = new DateTimePicker();
        private readonly TextBox txtDescripcion = new TextBox();
        private readonly Button btnAceptar = new Button();
        private readonly Button btnCancelar = new Button();

        /// <summary>
        /// The layout is built in code. AcceptButton makes Enter run btnAceptar_Click.
        /// CancelButton, together with its DialogResult.Cancel, closes the dialog on Esc without
        /// saving.
        /// </summary>
        public frmAviso(int idTabla, int idCfgCampo)
        {
            this.idTabla = idTabla;
            this.idCfgCampo = idCfgCampo;
            Text = "Nuevo aviso";
            ClientSize = new Size(420, 260);
            StartPosition = FormStartPosition.CenterParent;
            Controls.Add(new Label { Text = "Asunto", Location = new Point(10, 14), AutoSize = true });
            txtAsunto.SetBounds(80, 10, 330, 20);
            Controls.Add(new Label { Text = "Fecha", Location = new Point(10, 44), AutoSize = true });
            dtpFecha.SetBounds(80, 40, 150, 20);
            dtpFecha.Format = DateTimePickerFormat.Short;
            txtDescripcion.Multiline = true;
            txtDescripcion.SetBounds(10, 70, 400, 145);
            btnAceptar.Text = "Aceptar";
            btnAceptar.SetBounds(250, 225, 75, 25);
            btnAceptar.Click += btnAceptar_Click;
            btnCancelar.Text = "Cancelar";
            btnCancelar.SetBounds(335, 225, 75, 25);
            btnCancelar.DialogResult = DialogResult.Cancel;
            Controls.AddRange(new Control[] { txtAsunto, dtpFecha, txtDescripcion, btnAceptar, btnCancelar });
            AcceptButton = btnAceptar;
            CancelButton = btnCancelar;
        }

        private void btnAceptar_Click(object sender, EventArgs e)
        {
            try
            {
                NEGFichas.General negFichas = new NEGFichas.General();
                DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
                // The new id comes from CalcularIdMaximo over AgeDiario and is taken just before
                // the insert.
                conexion.AgregarParametro("id", negFichas.CalcularIdMaximo("AgeDiario", NEGGeneral.General.tipoAcceso.Empresa));
                conexion.AgregarParametro("descripcion", txtDescripcion.Text);
                // The date is sent as dd/MM/yyyy text and fills Fecha, FecInicio and FecFin. The
                // current time in @hora fills both HoraInicio and HoraFinal.
                conexion.AgregarParametro("fecha", dtpFecha.Value.ToString("dd/MM/yyyy"));
                conexion.AgregarParametro("hora", DateTime.Now.ToShortTimeString());
                conexion.AgregarParametro("idTablaRel", idTabla);
                conexion.AgregarParametro("nomTablaRel", Avisos.NombreTabla(idCfgCampo));
                conexion.AgregarParametro("asunto", txtAsunto.Text);
                conexion.EjecutarSQL("INSERT INTO AgeDiario (idAgeDiario,Descripcion,Fecha,HoraInicio,HoraFinal,idTablaRel,NomTablaRel,NomFormulario," +
                    "idClasificacionAgediario,Asunto,FecInicio,FecFin,idTipCita,DiasAntelacion) " +
                    "VALUES (@id,@descripcion,@fecha,@hora,@hora,@idTablaRel,@nomTablaRel,'',0,@asunto,@fecha,@fecha,2,0)");
                // This line is reached only if the insert did not throw. On an error the message
                // is shown and the dialog stays open with the user's entries.
                DialogResult = DialogResult.OK;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "Nuevo aviso", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
        }
    }

    // Avisos del registro: la lista de sus citas en la agenda; Eliminar borra la seleccionada.
    public class frmGestionAviso : Form {
        private readonly int idTabla;
        private readonly int idCfgCampo;
        private readonly DataGridView grid = new DataGridView();
        private readonly Button btnEliminar = new Button();

        public frmGestionAviso(int idTabla, int idCfgCampo)
        {
            this.idTabla = idTabla;
            this.idCfgCampo = idCfgCampo;
            Text = "Gestión de avisos";
            ClientSize = new Size(560, 320);
            StartPosition = FormStartPosition.CenterParent;
            grid.SetBounds(10, 10, 540, 265);
            grid.ReadOnly = true;
            grid.AllowUserToAddRows = false;
            grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            btnEliminar.Text = "Eliminar";
            btnEliminar.SetBounds(475, 285, 75, 25);
            btnEliminar.Click += btnEliminar_Click;
            Controls.AddRange(new Control[] { grid, btnEliminar });
            // The query runs on Load rather than in the constructor, so the grid is filled when
            // the form is shown.
            Load += (s, e) => CargarAvisos();
        }

        private void CargarAvisos()
        {
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("idTablaRel", idTabla);
            conexion.AgregarParametro("nomTablaRel", Avisos.NombreTabla(idCfgCampo));
            grid.DataSource = conexion.CargarDataTable("SELECT idAgeDiario, Fecha, Asunto, Descripcion FROM AgeDiario WHERE idTablaRel=@idTablaRel AND NomTablaRel=@nomTablaRel");
            // Column 0 is idAgeDiario. It is hidden but still read by btnEliminar_Click, so the
            // select must keep it as the first column.
            if (grid.Columns.Count > 0) grid.Columns[0].Visible = false;
        }

        private void btnEliminar_Click(object sender, EventArgs e)
        {
            // With no current row the click does nothing.
            if (grid.CurrentRow == null) return;
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("id", grid.CurrentRow.Cells[0].Value);
            // Rows in RLAgePer that point at the appointment are deleted first, using the same @id
            // as the next statement. This leaves none of them referring to a removed idAgeDiario.
            conexion.EjecutarSQL("DELETE FROM RLAgePer WHERE idAgeDiario=@id");
            conexion.EjecutarSQL("DELETE FROM AgeDiario WHERE idAgeDiario=@id");
            // Reloading rebuilds the grid from the database, so the deleted row disappears and
            // column 0 is hidden again.
            CargarAvisos();
        }
    }
}
