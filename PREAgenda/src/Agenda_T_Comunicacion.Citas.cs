/*
 * Fills the agenda form's calendar and side panel, and edits and pastes appointments (AgeDiario
 * rows). ColorearCalendario reads the date ranges of IdPersonalAgenda's appointments that touch
 * the month of DiaActual and passes each one to AgregarDia. AgregarDia paints the range on
 * Calendario as DateItem entries, using the colors of a TipEstadoDia row. CargarLeyendasUsuario
 * and CargarBntRelaciones fill BntRelaciones groups from PerLeyenda and from the relation tables
 * of IdCitaActual. EditarCita opens the edit form on the filtered appointment. PegarCita moves the
 * appointment in idCitaCopiar or inserts a copy under idNuevoAgeDiario, which the PegarCita_*
 * methods then read to copy its relations. Every method catches its own exceptions and shows the
 * message in a box titled with its name.
 */
#pragma warning disable CS1591

using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Pabo.Calendar;
using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace PREAgenda
{
    public partial class Agenda_T_Comunicacion : Form
    {
        #region Funciones

        /// <summary>
        /// The query groups the joined rows by their FecInicio/FecFin pair and computes COLOR. It
        /// is 1 when every row in the group has IdTipEstadoDia 1, otherwise 2 when every row has a
        /// non-empty DESCRIPCION, otherwise 3. AgregarDia uses COLOR as the TipEstadoDia id whose
        /// colors paint that range.
        /// </summary>
        private void ColorearCalendario()
        {
            var dt = new DataTable();
            int i;
            string Sql;
            try
            {
                dt = new DataTable();
                // The WHERE clause keeps ranges that start in DiaActual's month and year. It also
                // keeps ranges that start in an earlier month of that year and either have no
                // FecFin, end in DiaActual's month, or end in a later month. Only rows linked to
                // IdPersonalAgenda through RLAgePer count.
                Sql = "SELECT FecInicio,FecFin, " + "\t\tCASE  " + "\t\t\tWHEN " + "\t\t\t\tSUM(CASE WHEN IDTipEstadoDia =1 THEN 1 ELSE 0 END) = " + "\t\t\t\tCOUNT(*) THEN  1   " + "\t\t\tWHEN " + "\t\t\t\tSUM(CASE  " + "\t\t\t\t\tWHEN DESCRIPCION IS NOT NULL AND DESCRIPCION <>''THEN 1 " + "\t \t\t\t\t\tELSE 0 END) =  " + "\t\t\t\tCOUNT(*) THEN  2  " + "\t\t\tWHEN " + "\t\t\t\t(SUM(CASE  " + "\t\t\t\t\tWHEN DESCRIPCION IS NOT NULL AND DESCRIPCION <>''THEN 1  " + "\t\t\t\t\tELSE 0 END) < " + "\t\t\t\tCOUNT(*) ) THEN  3" + "\t\tEND AS COLOR   FROM     AgeDiario INNER JOIN          RLAgePer ON AgeDiario.idAgeDiario = RLAgePer.idAgeDiario WHERE " + " (((MONTH(FecInicio) =MONTH('" + DiaActual + "')) AND (YEAR(FecInicio) = YEAR('" + DiaActual + "')) OR " + "  (MONTH(FecInicio)<MONTH('" + DiaActual + "')) AND (YEAR(FecInicio) = YEAR('" + DiaActual + "')) AND FecFin IS NULL) OR " + " (MONTH(FecInicio)<MONTH('" + DiaActual + "')) AND (YEAR(FecInicio) = YEAR('" + DiaActual + "')) AND MONTH(FecFin)=MONTH('" + DiaActual + "') OR " + " ((MONTH(FecInicio)<MONTH('" + DiaActual + "')) AND (YEAR(FecInicio) = YEAR('" + DiaActual + "')) AND MONTH(FecFin)>MONTH('" + DiaActual + "')) )  " + " AND (RLAgePer.idPersonal= " + Conversions.ToString(IdPersonalAgenda) + " ) GROUP BY FecInicio,FecFin HAVING     " + " ((SUM(CASE    WHEN RLAgePer.idPersonal IS NOT NULL THEN 1   ELSE 0   END) > 0) ) ";
                // The calendar's items are cleared before the query, so a second call repaints the
                // month instead of stacking items from an earlier run.
                Calendario.Dates.Clear();
                dt = NEGFichas.EjecutarSelect(Sql);
                int ultimaFila = dt.Rows.Count - 1;
                // Columns 0, 1 and 2 are FecInicio, FecFin and COLOR. A NULL FecFin arrives as
                // DBNull, whose ToString is the empty string, and AgregarDia treats an empty end
                // as an open range.
                for (i = 0; i <= ultimaFila; i++)
                    AgregarDia(Conversions.ToString(dt.Rows[i][0]), dt.Rows[i][1].ToString(), Conversions.ToInteger(dt.Rows[i][2]));
                // Refresh runs once after all ranges are added, so the calendar redraws with every
                // DateItem in place.
                Calendario.Refresh();
                dt = null;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "ColorearCalendario", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Looks up the TipEstadoDia row for IdTipEstadoDia and takes column 1 as the back color
        /// and column 2 as the letter color, both as names resolved by Color.FromName. It then adds
        /// one DateItem per day of the range to Calendario. Each item fades horizontally from that
        /// color to white.
        /// </summary>
        private void AgregarDia(string FechaIni, string FechaFin, int IdTipEstadoDia)
        {
            DateItem d;
            var dt = new DataTable();
            string Sql;
            int i, primerDia = default;
            try
            {
                dt = new DataTable();
                Sql = "SELECT  " + "\tDESTipEstadoDia, " + "\tCOLORFONDO, " + "\tCOLORLETRA " + "FROM  TipEstadoDia " + "WHERE IDTIPESTADODIA=" + Conversions.ToString(IdTipEstadoDia);
                dt = NEGFichas.EjecutarSelect(Sql);
                // With no end date the range runs to the last day of Calendario's active month. It
                // starts on FechaIni's day when FechaIni falls in the active month, or on day 1
                // when FechaIni falls in an earlier month. Example: in a 31-day month, FechaIni on
                // the 12th of that month adds days 12 to 31; FechaIni in the previous month adds
                // days 1 to 31.
                if ((FechaFin ?? "") == "")
                {
                    if (Conversions.ToDate(FechaIni).Month == Calendario.ActiveMonth.Month)
                    {
                        primerDia = Conversions.ToDate(FechaIni).Day;
                    }
                    else if ((Conversions.ToDate(FechaIni).Month < Calendario.ActiveMonth.Month))
                    {
                        primerDia = 1;
                    }

                    // DaysInMonth takes leap years into account, so an open range in a 29-day
                    // February ends on the 29th.
                    int ultimoDia = DateTime.DaysInMonth(Calendario.ActiveMonth.Year, Calendario.ActiveMonth.Month);
                    for (i = primerDia; i <= ultimoDia; i++)
                    {
                        d = new DateItem();
                        d.BackColor1 = Color.FromName(Conversions.ToString(dt.Rows[0][1]));
                        d.DateColor = Color.FromName(Conversions.ToString(dt.Rows[0][2]));
                        d.GradientMode = mcGradientMode.Horizontal;
                        d.BackColor2 = Color.White;
                        // The date is rebuilt as day/month/year text and parsed back by
                        // Conversions.ToDate, so the parse follows the current culture's order of
                        // day and month.
                        d.Date = Conversions.ToDate(Conversions.ToString(i) + "/" + Conversions.ToString(Calendario.ActiveMonth.Month) + "/" + Conversions.ToString(Calendario.ActiveMonth.Year));
                        Calendario.Dates.Add(d);
                    }
                }
                else
                {
                    // A closed range is walked one day at a time, and the do-while adds the start
                    // day before any test. The loop ends when the text of the advanced FechaIni
                    // equals FechaFin plus one day in short-date form. Example: start on the 10th
                    // and end on the 12th adds the 10th, 11th and 12th, then FechaIni becomes the
                    // 13th, which matches, and the loop stops.
                    do
                    {
                        d = new DateItem();
                        d.BackColor1 = Color.FromName(Conversions.ToString(dt.Rows[0][1]));
                        d.DateColor = Color.FromName(Conversions.ToString(dt.Rows[0][2]));
                        d.GradientMode = mcGradientMode.Horizontal;
                        d.BackColor2 = Color.White;
                        d.Date = Conversions.ToDate(FechaIni);
                        Calendario.Dates.Add(d);
                        FechaIni = Conversions.ToString(Conversions.ToDate(FechaIni).AddDays(1.0d));
                    }
                    while ((FechaIni ?? "") != Conversions.ToDate(FechaFin).AddDays(1.0d).ToShortDateString());
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "AgregarDia", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Fills the LeyendaPersonalizada group with one button per PerLeyenda row of
        /// IdPersonalAgenda. Column 5 gives the key, column 2 the text and tooltip, and columns 3
        /// and 4 hold ARGB integers for the back and fore colors. The group is cleared first, so
        /// reloading does not duplicate buttons. The rows stay in DtLeyendas after the call.
        /// </summary>
        private void CargarLeyendasUsuario()
        {
            int i;
            Janus.Windows.ButtonBar.ButtonBarItem BLeyenda;
            try
            {
                DtLeyendas = NEGFichas.EjecutarSelect("SELECT" + "     * FROM" + "         PerLeyenda WHERE (idPersonal = " + Conversions.ToString(IdPersonalAgenda) + ") ");
                BntRelaciones.Groups["LeyendaPersonalizada"].Items.Clear();
                int ultimaFila = DtLeyendas.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                {
                    BLeyenda = new Janus.Windows.ButtonBar.ButtonBarItem();
                    BLeyenda.Key = Conversions.ToString(DtLeyendas.Rows[i][5]);
                    BLeyenda.Text = Conversions.ToString(DtLeyendas.Rows[i][2]);
                    BLeyenda.FormatStyle.BackColor = Color.FromArgb(Conversions.ToInteger(DtLeyendas.Rows[i][3]));
                    BLeyenda.FormatStyle.BackColorGradient = Color.White;
                    BLeyenda.FormatStyle.BackgroundGradientMode = Janus.Windows.ButtonBar.BackgroundGradientMode.ForwardDiagonal;
                    BLeyenda.FormatStyle.ForeColor = Color.FromArgb(Conversions.ToInteger(DtLeyendas.Rows[i][4]));
                    BLeyenda.Visible = true;
                    BLeyenda.ToolTipText = Conversions.ToString(DtLeyendas.Rows[i][2]);
                    BntRelaciones.Groups["LeyendaPersonalizada"].Items.Add(BLeyenda);
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "CargarLeyendasUsuario", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// NombreRelacion both selects the query and names the BntRelaciones group it fills, so it
        /// must be one of the group keys created in InitializeComponent. Every query returns the
        /// related id in column 0, used as the button key, and a display name in column 1, used as
        /// text and tooltip. Personal rows also carry Leido and Confirmado, which set the button's
        /// color. The rows stay in DtUsuarios.
        /// </summary>
        private void CargarBntRelaciones(string NombreRelacion)
        {
            string sql = "";
            int i;
            Janus.Windows.ButtonBar.ButtonBarItem boton;
            try
            {
                switch ((NombreRelacion ?? ""))
                {
                    case "Personal":
                        {
                            // The name is built with ISNULL on each part, so a missing surname
                            // gives blanks rather than a NULL name.
                            sql = " SELECT " + "  Personal.idPersonal, " + "          ISNULL(Personal.Nombre, '') + ' ' + ISNULL(Personal.Apellido1, '') + ' ' + ISNULL(Personal.Apellido2, '') AS NOMBRE, " + "          Leido, Confirmado  FROM " + "    Personal INNER JOIN " + "          RLAgePer ON Personal.idPersonal = RLAgePer.idPersonal " + " WHERE " + "   (RLAgePer.idAgeDiario = " + Conversions.ToString(IdCitaActual) + ")";
                            break;
                        }

                    case "Clientes":
                        {
                            sql = " SELECT " + "  Cliente.idCliente, " + "          Cliente.Nombre " + " FROM " + "    RLAgeCli INNER JOIN " + "          Cliente ON RLAgeCli.idCliente = Cliente.idCliente " + " WHERE " + "   (RLAgeCli.idAgeDiario = " + Conversions.ToString(IdCitaActual) + ")";
                            break;
                        }

                    case "Proveedores":
                        {
                            sql = "SELECT " + "   Proveedor.idProveedor, " + "          Proveedor.Nombre " + " FROM " + "    RLAgePro INNER JOIN " + "          Proveedor ON RLAgePro.idProveedor = Proveedor.idProveedor " + " WHERE " + "   (RLAgePro.idAgeDiario = " + Conversions.ToString(IdCitaActual) + ")";
                            break;
                        }

                    case "Proyectos":
                        {
                            sql = " SELECT " + "  PryGestion.idPryGestion, " + "          PryGestion.Nombre " + " FROM " + "    RLAgePry INNER JOIN " + "          PryGestion ON RLAgePry.idPryGestion = PryGestion.idPryGestion " + " WHERE " + "   (RLAgePry.idAgeDiario = " + Conversions.ToString(IdCitaActual) + ")";
                            break;
                        }

                    case "Residentes":
                        {
                            sql = " SELECT " + "  Residente.idResidente, " + " ISNULL   (Residente.Nombre, '') + ' ' + ISNULL(Residente.Apellido1, '') + ' ' + ISNULL(Residente.Apellido2, '') AS NOMBRE " + " FROM " + "    Residente INNER JOIN " + "          RLAgeRes ON Residente.idResidente = RLAgeRes.idResidente " + " WHERE " + "   (RLAgeRes.idAgeDiario = " + Conversions.ToString(IdCitaActual) + ")";
                            break;
                        }
                }

                // The group is cleared before the query, so each call shows only the current
                // appointment's relations.
                BntRelaciones.Groups[NombreRelacion].Items.Clear();
                DtUsuarios = NEGFichas.EjecutarSelect(sql);
                int ultimaFila = DtUsuarios.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                {
                    boton = new Janus.Windows.ButtonBar.ButtonBarItem();
                    boton.Key = DtUsuarios.Rows[i][0].ToString();
                    boton.Text = Conversions.ToString(DtUsuarios.Rows[i][1]);
                    boton.Visible = true;
                    boton.ToolTipText = Conversions.ToString(DtUsuarios.Rows[i][1]);
                    BntRelaciones.Groups[NombreRelacion].Items.Add(boton);
                    // Confirmado is tested before Leido, so a confirmed person shows light blue
                    // even when also read; read but unconfirmed shows light green, and neither
                    // shows light salmon. These are the row colors ColoreaCitas uses in the grids.
                    if (NombreRelacion.ToUpper() == "PERSONAL")
                    {
                        if (Conversions.ToBoolean(DtUsuarios.Rows[i]["Confirmado"]))
                        {
                            boton.FormatStyle.BackColor = Color.LightSkyBlue;
                        }
                        else if (Conversions.ToBoolean(DtUsuarios.Rows[i]["Leido"]))
                        {
                            boton.FormatStyle.BackColor = Color.LightGreen;
                        }
                        else
                        {
                            boton.FormatStyle.BackColor = Color.LightSalmon;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "CargarBntRelaciones", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }
        /// <summary>
        /// Picks dtGridCitasAnt when pcitasAntelacion is true and DTCitas otherwise, and filters
        /// that table's default view to IdCitaActual. The filtered view is what
        /// Agenda_F_Comunicacion receives. When no row matches, the filter is removed and nothing
        /// opens. The filter is otherwise left on the view, but CargarCitasDiaActual replaces both
        /// tables after the dialog, so the grids show the new unfiltered tables.
        /// </summary>
        private void EditarCita(bool pcitasAntelacion)
        {
            DataView dataview = new DataView();
            try
            {
                if (pcitasAntelacion)
                {
                    dataview = dtGridCitasAnt.DefaultView;
                    dataview.RowFilter = "idagediario=" + Conversions.ToString(IdCitaActual) + "";
                }
                else
                {
                    dataview = DTCitas.DefaultView;
                    dataview.RowFilter = "idagediario=" + Conversions.ToString(IdCitaActual) + "";
                }
                // llamada al formulario de edición de citas
                if (dataview.Count < 1)
                {
                    dataview.RowFilter = "";
                    return;
                }
                // Propietario is read from the focused row of the grid matching pcitasAntelacion.
                // That row must be the appointment in IdCitaActual; GCCitas_DoubleClick sets both
                // from the same focused row.
                var frm = new Agenda_F_Comunicacion(dataview, IdPersonalAgenda, Conversions.ToBoolean(pcitasAntelacion ? GVCitasAnt.GetRowCellValue(GVCitasAnt.FocusedRowHandle, "Propietario") : GVCitas.GetRowCellValue(GVCitas.FocusedRowHandle, "Propietario")), aplicacion, DiaActual)
                {
                    Nuevo = false,
                    WindowState = FormWindowState.Normal,
                    StartPosition = FormStartPosition.CenterScreen
                };
                frm.ocultarGrupos(aplicacion);
                // ShowDialog blocks until the edit form closes, so the reload and recoloring below
                // see whatever that form saved.
                frm.ShowDialog();
                CargarCitasDiaActual();
                ColoreaCitas(GVCitas);
                ColoreaCitas(GVCitasAnt);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "EditarCita", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Uses the state set when an appointment was copied or cut: idCitaCopiar, cortar,
        /// fecInicioCita and fecFinCita. For a range it keeps the length and moves it to DiaActual.
        /// Example: a range from day 5 to day 8 gives numDias 3, and pasting on day 20 sets
        /// fecFinCita to day 23. An empty fecFinCita leaves the pasted appointment with a single
        /// day.
        /// </summary>
        private void PegarCita()
        {
            long numDias;
            try
            {
                if (!string.IsNullOrEmpty(fecFinCita))
                {
                    numDias = DateAndTime.DateDiff(DateInterval.Day, Conversions.ToDate(fecInicioCita), Conversions.ToDate(fecFinCita));
                    fecFinCita = Conversions.ToDate(DiaActual).AddDays(numDias).ToString("dd/MM/yyyy");
                }
                // Cut moves the existing row by rewriting Fecha and FecInicio, and FecFin when
                // there is one, to DiaActual. The id stays the same, so its relations still point
                // to it and the method returns before the relation copies. cortar is reset, so a
                // second paste inserts a copy instead of moving again.
                if (cortar == true)
                {
                    NEGFichas.EjecutarSQL(" UPDATE AGEDIARIO SET Fecha= '" + DiaActual + "', FecInicio= '" + DiaActual + "'" + (string.IsNullOrEmpty(fecFinCita) ? "" : ", FecFin= '" + fecFinCita + "'") + " WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                    cortar = false;
                    CargarCitasDiaActual();
                    ColoreaCitas(GVCitas);
                    ColoreaCitas(GVCitasAnt);
                    return;
                }
                else
                {
                    // Copy takes a new id from CalcularIdMaximo and inserts a row whose remaining
                    // columns are selected positionally from the source row. Fecha and FecInicio
                    // become DiaActual and FecFin becomes fecFinCita. The selected columns must
                    // stay in AGEDIARIO's column order.
                    idNuevoAgeDiario = NEGFichas.CalcularIdMaximo("AGEDIARIO");
                    NEGFichas.EjecutarSQL(" INSERT INTO AGEDIARIO SELECT  " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + "\t[Descripcion],  " + "\t'" + DiaActual + "',  " + "\t[HoraInicio],  " + "\t[HoraFinal],  " + "\t[idClasificacionAgeDiario],  " + "\t[idTipEstadoDia] ,   " + " [idTablaRel] ,      " + " [NomTablaRel]," + "    [NomFormulario], " + "    [Asunto], " + "    [Ubicacion], " + "    '" + DiaActual + "', " + "    '" + fecFinCita + "', " + "   [idTipCita], " + "    [DiasAntelacion]  " + " FROM AGEDIARIO" + " WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                }

                // The relation copies run after the INSERT because they write idNuevoAgeDiario as
                // their appointment id. Personal and suppliers are always copied. Clients and
                // projects are copied only for EVDELIA and residents only for NOVAGOLD, compared
                // in upper case. Each copy catches its own errors, so one failing relation does
                // not stop the others or the reload.
                PegarCita_PersonalRelacionado();
                PegarCita_ProveedoresRelacionados();
                switch (aplicacion.ToUpper())
                {
                    case "EVDELIA":
                        {
                            PegarCita_ClientesRelacionados();
                            PegarCita_ProyectosRelacionados();
                            break;
                        }

                    case "NOVAGOLD":
                        {
                            PegarCita_ResidentesRelacionados();
                            break;
                        }
                }

                CargarCitasDiaActual();
                ColoreaCitas(GVCitas);
                ColoreaCitas(GVCitasAnt);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "PegarCita", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Reads the source's RLAgePer rows and inserts one row per person under idNuevoAgeDiario.
        /// The values are idPersonal from column 2, the Propietario, Leido and Confirmado flags
        /// from columns 3 to 5 as integers, idPerLeyenda from column 6 (written as NULL when empty)
        /// and a trailing 0. A new RLAgePer id is computed for each row, after the previous insert
        /// has run.
        /// </summary>
        private void PegarCita_PersonalRelacionado()
        {
            var dt = new DataTable();
            int i;
            try
            {
                dt = NEGFichas.EjecutarSelect(" SELECT  " + "\t[idRLAgePer] ,  " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + "\t[idPersonal],  Propietario,  Leido,  Confirmado,  idPerLeyenda " + " FROM RLAgePer " + " WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                int ultimaFila = dt.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                    NEGFichas.EjecutarSQL(" INSERT INTO RLAgePer " + " VALUES (" + Conversions.ToString(NEGFichas.CalcularIdMaximo("RLAgePer")) + ", " + " " + Conversions.ToString(idNuevoAgeDiario) + ",  " + " " + Conversions.ToString(dt.Rows[i][2]) + ", " + " " + Conversions.ToInteger(dt.Rows[i][3]) + ", " + " " + Conversions.ToInteger(dt.Rows[i][4]) + ", " + " " + Conversions.ToInteger(dt.Rows[i][5]) + ", " + " " + (Information.IsDBNull(dt.Rows[i][6]) ? "NULL" : dt.Rows[i][6].ToString()) + ",0 " + ") ");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "PegarCita_PersonalRelacionado", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Copies the residents linked to idCitaCopiar into RLAgeRes under idNuevoAgeDiario, one
        /// insert per row with an id computed just before it. Column 2 of the read holds
        /// idResidente.
        /// </summary>
        private void PegarCita_ResidentesRelacionados()
        {
            var dt = new DataTable();
            int i, identificador;
            try
            {
                dt = NEGFichas.EjecutarSelect("SELECT  " + "\t[idRLAgeRes] ,  " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + "\t[idResidente] " + " FROM RLAgeRes " + "WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                int ultimaFila = dt.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                {
                    identificador = NEGFichas.CalcularIdMaximo("RLAgeRes");
                    NEGFichas.EjecutarSQL(" INSERT INTO RLAgeRes VALUES ( " + Conversions.ToString(identificador) + ", " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + " " + Conversions.ToString(dt.Rows[i][2]) + " " + ")");
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "PegarCita_ResidentesRelacionados", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Copies the clients linked to idCitaCopiar into RLAgeCli under idNuevoAgeDiario, taking
        /// idCliente from column 2. A fresh id is computed for each insert.
        /// </summary>
        private void PegarCita_ClientesRelacionados()
        {
            var dt = new DataTable();
            int i;
            try
            {
                dt = NEGFichas.EjecutarSelect("SELECT  " + "\t[idRLAgeCli] ,  " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + "\t[idCliente] " + " FROM RLAgeCli " + "WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                int ultimaFila = dt.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                    NEGFichas.EjecutarSQL("INSERT INTO RLAgeCli VALUES (" + Conversions.ToString(NEGFichas.CalcularIdMaximo("RLAgeCli")) + ", " + " " + Conversions.ToString(idNuevoAgeDiario) + ",  " + " " + Conversions.ToString(dt.Rows[i][2]) + ") ");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "PegarCita_ClientesRelacionados", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Copies the suppliers linked to idCitaCopiar into RLAgePro under idNuevoAgeDiario, taking
        /// idProveedor from column 2. A fresh id is computed for each insert.
        /// </summary>
        private void PegarCita_ProveedoresRelacionados()
        {
            var dt = new DataTable();
            int i;
            try
            {
                dt = NEGFichas.EjecutarSelect("SELECT  " + "\t[idRLAgePro] ,  " + "\t" + Conversions.ToString(idNuevoAgeDiario) + ",  " + "\t[idProveedor] " + " FROM RLAgePro " + "WHERE IDAGEDIARIO=" + Conversions.ToString(idCitaCopiar) + " ");
                int ultimaFila = dt.Rows.Count - 1;
                for (i = 0; i <= ultimaFila; i++)
                    NEGFichas.EjecutarSQL("INSERT INTO RLAgePro VALUES (" + Conversions.ToString(NEGFichas.CalcularIdMaximo("RLAgePro")) + ", " + " " + Conversions.ToString(idNuevoAgeDiario) + ",  " + " " + Conversions.ToString(dt.Rows[i][2]) + ") ");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "PegarCita_ProveedoresRelacionados", MessageBoxButtons.OK, MessageBoxIcon.Information);
                ProjectData.ClearProjectError();
            }
        }

        #endregion

    }
}
