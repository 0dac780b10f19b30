/*
 * Copies the transport and personnel rows of one budget into another and handles three toolbar
 * buttons on the budget form. Each copy method selects every row for the current budget id, then
 * inserts one row per source row under the new budget id, asking NegFicha.CalcularIdMaximo for the
 * id before each insert. The buttons pick a shipping address for the client typed in text_2, open
 * project assignment for the current table row, and delete the project links of a budget line.
 * Every method catches any exception and shows its message with the method name as the caption.
 */
using System;
using System.Data;
using System.Globalization;
using System.Resources;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

using CLPTextBox;
using CLPLabel;
using CLPComboBox;
using CLPDateTimePicker;
using CLPCheckBox;
using Microsoft.VisualBasic.PowerPacks;
using NEGGeneral;
using PREFormFichaFinanciero;
using NEGFichas;

namespace PREPresupuesto
{
	public partial class Presupuesto_F_General : PREFormFichaFinanciero.FormFichaFinanciero
	{
		// Methods
        private void copiarTransporte(int pidPresuspuestoNuevo, int pidPresupuestoActual)
		{
			DataTable dt = new DataTable();
			int intMaximo = 0;
			DateTime datExpedicion=new DateTime();
            try
            {
                // The insert below reads this result by column position (2 to 12), so a change in
                // PreTransporte's column order changes what gets copied.
                dt = NegFicha.EjecutarSelect(" SELECT * FROM PreTransporte " +
                " WHERE idPresupuesto=" + pidPresupuestoActual, NEGGeneral.General.tipoAcceso.SQL);

                if (dt.Rows.Count > 0)
                {
                    for (int i = 0; i <= dt.Rows.Count - 1; i++)
                    {
                        // Asked again on each pass so the id reflects the row inserted on the
                        // previous pass.
                        intMaximo = NegFicha.CalcularIdMaximo("PreTransporte", NEGGeneral.General.tipoAcceso.SQL);
                        // datExpedicion is only refreshed when column 12 has a value; when it is
                        // null the insert writes NULL, so a date left over from an earlier row is
                        // never written.
                        if (dt.Rows[i][12] != DBNull.Value)
                        {
                            datExpedicion = Convert.ToDateTime(dt.Rows[i][12].ToString());
                        }
                        // The positional INSERT has no column list, so values must follow the
                        // table's column order: new id, new budget id, four quoted texts with
                        // single quotes doubled, four integers, a decimal in invariant culture
                        // (12,5 becomes 12.5 whatever the user's locale), column 11 with 0 for
                        // null, then the date or NULL.
                        NegFicha.EjecutarSQL("INSERT INTO PreTransporte VALUES(  " + intMaximo +
                            ", " + " " + pidPresuspuestoNuevo +
                            ", " + "'" + Microsoft.VisualBasic.Strings.Replace(dt.Rows[i][2].ToString(), "", "NULL")?.Replace("'", "''") + "', " +
                            "'" + Microsoft.VisualBasic.Strings.Replace(dt.Rows[i][3].ToString(), "", "NULL")?.Replace("'", "''") + "', " +
                            "'" + Microsoft.VisualBasic.Strings.Replace(dt.Rows[i][4].ToString(), "", "NULL")?.Replace("'", "''") + "', " +
                            "'" + Microsoft.VisualBasic.Strings.Replace(dt.Rows[i][5].ToString(), "", "NULL")?.Replace("'", "''") + "', " + " " +
                             Convert.ToInt32(dt.Rows[i][6]) + ", " + " " +
                             Convert.ToInt32(dt.Rows[i][7]) + ", " + " " +
                             Convert.ToInt32(dt.Rows[i][8]) + ", " + " " +
                             Convert.ToInt32(dt.Rows[i][9]) + ", " + " " +
                            Convert.ToDecimal(dt.Rows[i][10]).ToString(CultureInfo.InvariantCulture) + "," + " " +
                            (dt.Rows[i][11] == DBNull.Value ? 0 : Convert.ToInt32(dt.Rows[i][11])) + "," +
                            (dt.Rows[i][12] == DBNull.Value ? "NULL" : "'" + Conversions.ToString(datExpedicion) + "'") + ") ", NEGGeneral.General.tipoAcceso.SQL);

                    }
                }
            }
            catch (Exception err)
            {
                // Rows inserted before the failure are kept; the loop just stops.
                MessageBox.Show(err.Message, "copiarTransporte", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
            }
		}

        private void copiarPersonal(int pidPresuspuestoNuevo, int pidPresupuestoActual)
		{
			DataTable dt = new DataTable();
			int intMaximo = 0;
			int intCobrable = 0;

            try
            {
                dt = NegFicha.EjecutarSelect("SELECT * FROM prepersonal " +
                    "WHERE idPresupuesto=" + Convert.ToString(pidPresupuestoActual), NEGGeneral.General.tipoAcceso.SQL);

                if (dt.Rows.Count > 0)
                {
                    for (int i = 0; i <= dt.Rows.Count - 1; i++)
                    {
                        intMaximo = NegFicha.CalcularIdMaximo("PrePersonal", NEGGeneral.General.tipoAcceso.SQL);
                        // Column 3 becomes a 1 or 0 flag; a null there makes Convert.ToBoolean
                        // throw, which ends the copy through the catch below.
                        if (Convert.ToBoolean(dt.Rows[i][3]))
                        {
                            intCobrable = 1;
                        }
                        if (!Convert.ToBoolean(dt.Rows[i][3]))
                        {
                            intCobrable = 0;
                        }
                        // Each copied row keeps column 2 as an integer and stores the flag as a
                        // number.
                        NegFicha.EjecutarSQL("INSERT INTO prepersonal VALUES(  " + intMaximo + ",  " + pidPresuspuestoNuevo + ",  " + Convert.ToInt32(dt.Rows[i][2]) + ",  " + intCobrable + ") ", NEGGeneral.General.tipoAcceso.SQL);

                    }
                }
            }
            catch (Exception er)
            {
                MessageBox.Show(er.Message, "copiarPersonal", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
            }
		}

		private void BtnBuscarDomicilioEnvio_Click(object sender, EventArgs e)
		{
			try
			{
				int idCliente;
				// A non-numeric client text leaves idCliente at 0, so the search then filters on
				// IDCLIENTE=0.
				int.TryParse(text_2.Text, out idCliente);
				// The search lists address id, address and town for this client, limited to
				// address type 5.
				PREHerramientaBuscar.FRMBuscar fbuscardomicilio = new PREHerramientaBuscar.FRMBuscar("idCLIDOMICILIO", "DIRECCION", " SELECT    IDCLIDOMICILIO, DIRECCION, POBLACION " + " FROM    CLIDOMICILIO " + "   WHERE (IDCLIENTE=" + idCliente + " ) AND " + "          (IDTIPDOMICILIOCLIENTE=5)", "", "", (DataTable)null);

				fbuscardomicilio.ShowDialog(this);

				// An empty id means nothing was chosen, so both fields keep their values.
				if (!string.IsNullOrEmpty(fbuscardomicilio.DevolverColID))
				{
					txtpretransporte_11.Text = fbuscardomicilio.DevolverColID;
					direccionenvio_0.Text = fbuscardomicilio.DevolverColDesc;
				}
			}
			catch (Exception err)
			{
				MessageBox.Show(err.Message, "BtnBuscarDomicilioEnvio_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
			}
		}

		private void BtnAsignarProyecto_Click(object sender, EventArgs e)
		{
			try
			{
				PREAsignacionProyectos.frmAsignacionProyectos frmAsignacion = new PREAsignacionProyectos.frmAsignacionProyectos(Convert.ToInt32(idTabla), Convert.ToInt32(idTablaRel), Convert.ToDouble(txtprelinea_6.Text), tabla.ToString(), tablaRel.ToString());
				frmAsignacion.ShowDialog(this);
			}
			catch (Exception err)
			{
				MessageBox.Show(err.Message, "BtnAsignarProyecto_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
			}
		}

		private void TBtnEliminar_Click_1(object sender, EventArgs e)
		{
			try
			{
				// Only budget lines have project links to delete; for any other related table the
				// button does nothing here.
				if (tablaRel.ToString() == "prelinea")
				{
					int idLinea = Convert.ToInt32(idTablaRel);
					NegFicha.EjecutarSQL("DELETE FROM rlPryPre WHERE idPreLinea=" + idLinea, NEGGeneral.General.tipoAcceso.SQL);
				}
			}
			catch (Exception err)
			{
				MessageBox.Show(err.Message, "TBtnEliminar_Click_1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
			}
		}
	}
}
