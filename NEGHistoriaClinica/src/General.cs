/*
 * Reads one resident's name, identity numbers, birth date, place, sex and admission date from the
 * database and writes them into form text boxes, and also offers a generic single-column UPDATE.
 * The resident id given to the constructor is stored once and pasted as text into every query, so
 * one instance serves one resident. Each loading method runs its own select through the shared SQL
 * object, reads the first row, and shows any exception in a message box instead of throwing it. No
 * call order is needed between them.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using NEGGeneralAdvGrid;
using System;
using System.Data;
using System.Windows.Forms;

namespace NEGHistoriaClinica
{
    public class General
    {
        private SQL NGSQL;

        /// <summary>
        /// Set only in the constructor, and every query filters on it.
        /// </summary>
        private int idResidenteSeleccionado;

        /// <summary>
        /// Tells ActualizarTablaSQLUnaColumna whether to add a WHERE clause. With SinWhere, every
        /// row of the table is updated.
        /// </summary>
        public enum TipConsulta
        {
            ConWhere,
            SinWhere
        }

        public General(int idResidente)
        {
            NGSQL = new SQL();
            idResidenteSeleccionado = idResidente;
        }

        public DataTable NombreApellidosResidente()
        {
            return NGSQL.EjecutarSelect(" SELECT Nombre, Apellido1, Apellido2 FROM   Residente   WHERE idresidente=" + Conversions.ToString(idResidenteSeleccionado) + " ");
        }

        public DataTable FechaNacimientoResidente()
        {
            return NGSQL.EjecutarSelect(" SELECT cast(Fecha as smalldatetime) AS Fecha   FROM   ResNacimiento  WHERE idresidente=" + Conversions.ToString(idResidenteSeleccionado) + " ");
        }

        public DataTable DatosResidente()
        {
            // The second column has no alias, so callers read it by position. It joins the number
            // and the letter, so 12345678 and Z give 12345678Z.
            return NGSQL.EjecutarSelect(" SELECT  NumSegSocial, NumIdentificacion + '' + letraidentificacion FROM   ResAnexo   WHERE idresidente=" + Conversions.ToString(idResidenteSeleccionado) + " ");
        }

        public void CargarDatosResidente(TextBox txtSS, TextBox txtDNI, TextBox txtNombre, TextBox txtApellido1, TextBox txtApellido2, TextBox txtFecNac)
        {
            DataTable Resul = new DataTable();
            try
            {
                Resul = DatosResidente();
                // Both fields are written only when exactly one row matches. An empty value leaves
                // the box's current text in place rather than clearing it.
                if (Resul.Rows.Count == 1)
                {
                    if (Operators.CompareString(Resul.Rows[0][0].ToString(), "", false) != 0)
                    {
                        txtSS.Text = Resul.Rows[0][0].ToString();
                    }
                    if (Operators.CompareString(Resul.Rows[0][1].ToString(), "", false) != 0)
                    {
                        txtDNI.Text = Resul.Rows[0][1].ToString();
                    }
                }

                Resul = NombreApellidosResidente();
                if (Resul.Rows.Count == 1)
                {
                    txtNombre.Text = Resul.Rows[0][0].ToString();
                    txtApellido1.Text = Resul.Rows[0][1].ToString();
                    txtApellido2.Text = Resul.Rows[0][2].ToString();
                }
                // Unlike the steps above, this line has no row-count check. With no birth row,
                // indexing throws and the catch shows the message, while the boxes already filled
                // keep their values.
                txtFecNac.Text = FechaNacimientoResidente().Rows[0][0].ToString();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "CargarDatosResidente", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        public void DevolverHabitacionResidente(TextBox txtHabitacion)
        {
            DataTable Resul = new DataTable();
            try
            {
                // ISNULL turns missing descriptions into empty strings. The floor and room columns
                // are selected, but only the first column, the place description, is shown.
                Resul = NGSQL.EjecutarSelect(" SELECT     ISNULL(CfgPlaHabitacionPlaza.Descripcion,''),    ISNULL(CfgPlanta.Descripcion,''),     ISNULL(CfgPlaHabitacion.Descripcion,'') FROM      CfgPlaHabitacionPlaza     INNER JOIN CfgPlaHabitacion ON CfgPlaHabitacionPlaza.idCfgPlaHabitacion = CfgPlaHabitacion.idCfgPlaHabitacion     INNER JOIN CfgPlanta ON CfgPlaHabitacion.idCfgPlanta = CfgPlanta.idCfgPlanta  WHERE(CfgPlaHabitacionPlaza.idResidente = " + Conversions.ToString(idResidenteSeleccionado) + ")");
                if (Resul.Rows.Count > 0)
                {
                    // A period is appended, so a place described as A is shown as "A.".
                    txtHabitacion.Text = Resul.Rows[0][0].ToString()  + ".";
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "DevolverHabitacionResidente", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        public void DevolverSexoResidente(TextBox txtSexo)
        {
            try
            {
                // The same query runs twice, once to check for a row and once to read it. The LEFT
                // OUTER JOIN keeps residents with no sex type, and those show as "-".
                if (NGSQL.EjecutarSelect("SELECT      \tcase TipSexo.DesTipSexo \t\tWHEN 'HOMBRE' THEN 'H' \t\tWHEN 'MUJER'  THEN 'M' \t\tELSE '-' \tEnd as Sexo FROM          \tResAnexo LEFT OUTER JOIN         TipSexo ON ResAnexo.idTipSexo = TipSexo.idTipSexo WHERE      \t(ResAnexo.idResidente = " + Conversions.ToString(idResidenteSeleccionado) + ") ").Rows.Count > 0)
                {
                    txtSexo.Text = NGSQL.EjecutarSelect("SELECT      \tcase TipSexo.DesTipSexo \t\tWHEN 'HOMBRE' THEN 'H' \t\tWHEN 'MUJER'  THEN 'M' \t\tELSE '-' \tEnd as Sexo FROM          \tResAnexo LEFT OUTER JOIN         TipSexo ON ResAnexo.idTipSexo = TipSexo.idTipSexo WHERE      \t(ResAnexo.idResidente = " + Conversions.ToString(idResidenteSeleccionado) + ") ").Rows[0][0].ToString();
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "DevolverSexoResidente", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        public void DevolverFechaDeIngreso(TextBox txtFecha)
        {
            DataTable Resul = new DataTable();
            try
            {
                Resul = NGSQL.EjecutarSelect(" SELECT fecha  FROM  resanexo  WHERE (idresidente= " + Conversions.ToString(idResidenteSeleccionado) + ")");
                // A null date leaves the box unchanged instead of writing an empty string.
                if (Resul.Rows.Count > 0 && Resul.Rows[0]["fecha"] != DBNull.Value)
                {
                    txtFecha.Text = Resul.Rows[0]["fecha"].ToString();
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                MessageBox.Show(ex.Message, "DevolverFechaDeIngreso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Table name, column names and pValWHERE are inserted exactly as given, and only pValor is
        /// wrapped in quotes. A text value for pValWHERE therefore has to arrive with its own
        /// quotes.
        /// </summary>
        public void ActualizarTablaSQLUnaColumna(string pNombreTabla, string pNamCOL, string pValor, TipConsulta pTipConsultaSQL, string pColWHERE, string pValWHERE)
        {
            // Doubling single quotes keeps the value one SQL string literal, so O'Neil becomes
            // O''Neil. A null value concatenates as an empty string, so the column is set to ''.
            string valorSeguro = pValor == null ? null : pValor.Replace("'", "''");
            // An enum value outside the two cases runs no statement at all.
            switch (pTipConsultaSQL)
            {
                case TipConsulta.ConWhere:
                    NGSQL.EjecutarSQL(" UPDATE " + pNombreTabla + "  SET " + pNamCOL + " = '" + valorSeguro + "'  WHERE (" + pColWHERE + " = " + pValWHERE + ")");
                    break;
                case TipConsulta.SinWhere:
                    NGSQL.EjecutarSQL(" UPDATE " + pNombreTabla + "  SET " + pNamCOL + " = '" + valorSeguro + "'");
                    break;
            }
        }


    }
}
