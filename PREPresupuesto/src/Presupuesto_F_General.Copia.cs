/*
 * Duplicates a stored budget either as a new copy with its own official number and version 1, or
 * as the next version under the same number, and can assign the duplicate to another client.
 * ReplicarPresupuesto reads the source Presupuesto row by column position, reserves a new id and
 * fills that row through successive UPDATE statements. It then passes the new and old ids to
 * copiarAnexo, copiarLineas, copiarTransporte and copiarPersonal. When the client changes, it
 * recomputes the header totals from the copied lines. SQL is built as text, with TextoSql escaping
 * quoted strings and NegFicha.FormatoSql or a comma-to-dot replacement formatting numbers.
 * copiarAnexo and copiarLineas report their own errors and return, while an error in
 * ReplicarPresupuesto deletes the reserved row.
 */
using System;
using System.Data;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace PREPresupuesto
{
	
	public partial class Presupuesto_F_General : PREFormFichaFinanciero.FormFichaFinanciero
	{
		/// <summary>
		/// Doubles every single quote so the value can sit inside a '...' SQL literal, e.g. O'Neil
		/// becomes O''Neil; a null is returned unchanged and concatenates as an empty string.
		/// </summary>
		private static string TextoSql(string valor)
		{
			return valor == null ? valor : valor.Replace("'", "''");
		}
		/// <summary>
		/// Builds the duplicate of the budget whose id is this.idTabla. pesCopia chooses a new
		/// number with version 1 or the same number with the next version. pidCliente is written as
		/// idCliente in either case; pEsElMismoCliente decides whether the payment, address and
		/// total fields come from the source or are recalculated for that client.
		/// </summary>
		private void ReplicarPresupuesto(bool pesCopia, bool pEsElMismoCliente, int pidCliente)
		{
			bool esMismoCliente = true;
			string NumOficial;
			int idTipFormaPago = 0;
			int IdCnPago = 0;
			int DescProPagoEuros = 0;
			int DescProPagoPer = 0;
			int idTipIva = 0;
			string Direccion = "";
			string Poblacion = "";
			string Provincia = "";
			string CP = "";
			int idCliDomicilio = -1;
			DataTable dtPresupuestoOrigen = new DataTable();
			DataTable dtCliente = new DataTable();
			DataTable dtDomFacturacion = new DataTable();
			DataTable dtCondicionPago = new DataTable();
			string FechaValidez = "NULL";
			string Fecha = "NULL";
			int Version = 0;
			int idPresupuestoNuevo;
			int idReservado = 0;
			// These flags record whether the new client has a default billing address and a
			// payment condition; without them the zero, -1 and empty defaults above are written.
			bool existe_DomFacturacion = false;
			bool existe_CondicionPago = false;
			try
			{
				// An empty version box is treated as 1, so a new version of it becomes version 2.
				if ((text_29.Text.ToString() == ""))
				{
					text_29.Text = 1.ToString();
				}
				// The new budget id is taken before the source row is read and is used by every
				// later UPDATE and by the child copies.
				idPresupuestoNuevo = NegFicha.CalcularIdMaximo("Presupuesto");
				int idPresupuestoAntiguo = Convert.ToInt32(this.idTabla);
				// Rows[0] throws if the source id has no row, which sends control to the catch
				// block before any id is reserved.
				DataRow drPresupuesto = NegFicha.EjecutarSelect(" SELECT "
                        + "* FROM Presupuesto "
                        + "WHERE" +
                        " ( idPresupuesto =" + idPresupuestoAntiguo.ToString() + ")").Rows[0];
				//Recojo la Fecha
				Fecha = drPresupuesto[21].ToString();
				//Recojo la Fecha de Validez
				FechaValidez = drPresupuesto[30].ToString();
				if ((drPresupuesto[29] != System.DBNull.Value))
				{
					Version = Convert.ToInt32(drPresupuesto[29]);
				}
				// A copy takes the next number from the form's counter; a new version keeps the
				// source's official number so the versions share it.
				if (pesCopia)
				{
					NumOficial = NegFicha.Contador(this.idCfgContador, this.tabla);
				}
				else
				{
					NumOficial = drPresupuesto[1].ToString();
				}
				// From here on idReservado holds the new id, so any exception until it is reset
				// lets the catch block delete the row.
				NegFicha.insertarId(this.tabla, idPresupuestoNuevo);
				idReservado = idPresupuestoNuevo;
				if (!pesCopia)
				{
					// The new version is the box value plus one, e.g. "2" gives Str(3) = " 3", and
					// Convert.ToInt32 accepts the leading space and returns 3. The value read from
					// column 29 above is therefore always replaced.
					Version = Convert.ToInt32(Conversion.Str(Convert.ToInt32(text_29.Text) + 1).ToString());
				}
				if (pesCopia)
				{
					Version = 1;
				}
				// Copies the source header field by field using fixed column positions, so these
				// indexes must follow the Presupuesto column order. State is reset to 0 and
				// idCliente is set to pidCliente. Text columns go through TextoSql, and numbers go
				// through FormatoSql or an integer Str conversion.
				NegFicha.EjecutarSQL("UPDATE "+ 
                        "Presupuesto " +
                        "SET   " +
                        "NumOficial = '" + TextoSql(NumOficial) + "',  " +
                        "idCliente = " + pidCliente + ",  " +
                        "Nombre = '" + TextoSql(drPresupuesto[3].ToString()) + "',  " +
                        "RazonSocial = '" + TextoSql(drPresupuesto[4].ToString()) + "',  " +
                        "idTipEstadoPresupuesto = 0,  " +
                        "Observaciones = '" + TextoSql(drPresupuesto[8].ToString()) + "',  " +
                        "SubTotal = " + NegFicha.FormatoSql(drPresupuesto[9].ToString()) + ",  " +
                        "DescPor = " + NegFicha.FormatoSql(drPresupuesto[10].ToString()) + ",  " +
                        "DescEur = " + NegFicha.FormatoSql(drPresupuesto[11].ToString()) + ",  " +
                        "BaseImponible = " + NegFicha.FormatoSql(drPresupuesto[12].ToString()) + ",  " +
                        "idTipIva = " + Conversion.Str(Convert.ToInt32(drPresupuesto[13])).ToString() + ",  " +
                        "IvaEuros = " + NegFicha.FormatoSql(drPresupuesto[14].ToString()) + ",  " +
                        "RecargEquivPor = " + NegFicha.FormatoSql(drPresupuesto[15].ToString()) + ",  " +
                        "RecargEquivEur = " + NegFicha.FormatoSql(drPresupuesto[16].ToString()) + ",  " +
                        "RecargFinanPor = " + NegFicha.FormatoSql(drPresupuesto[17].ToString()) + ",  " +
                        "RecargFinanEur = " + NegFicha.FormatoSql(drPresupuesto[18].ToString()) + ",  " +
                        "Total = " + NegFicha.FormatoSql(drPresupuesto[19].ToString()) + ",  " +
                        "idCfgContador = " + idCfgContador.ToString() + ",  " +
                        "Fecha = '" + Fecha + "',  " +
                        "idCliDomicilio = " + Conversion.Str(Convert.ToInt32(drPresupuesto[22])).ToString() + ",  " +
                        "Direccion = '" + TextoSql(drPresupuesto[23].ToString()) + "',  " +
                        "Poblacion = '" + TextoSql(drPresupuesto[24].ToString()) + "',  " +
                        "Provincia = '" + TextoSql(drPresupuesto[25].ToString()) + "',  " +
                        "CP = '" + TextoSql(drPresupuesto[26].ToString()) + "',  " +
                        "DescProPagoPor =  " + NegFicha.FormatoSql(drPresupuesto[27].ToString()) + ",  " +
                        "DescProPagoEur =" + NegFicha.FormatoSql(drPresupuesto[28].ToString()) + ",  " +
                        "Version = " + Version + ",  " +
                        "FechaValidez = '" + FechaValidez + "'  " +
                        "WHERE " +
                        "(idPresupuesto = " + idPresupuestoNuevo + ")");
				// For a different client, the name, payment condition and billing address copied
				// above are overwritten with that client's data.
				if ((!pEsElMismoCliente))
				{
					IdCnPago = 0;
					// Rows[0] of this result is read unguarded below, so a client id with no row
					// raises an exception and the reserved budget is deleted.
					dtCliente = NegFicha.EjecutarSelect(" SELECT "+ 
                            "NOMBRE,RAZONSOCIAL " + 
                            " FROM " + 
                            "CLIENTE " + 
                            " WHERE (IDCLIENTE = " + pidCliente.ToString() + ")");
					dtCondicionPago = negFichaFinanciero.EnlazarFormaCondicionPago(pidCliente);
					// Only the client's default address (Predeterminado = 1) of domicile type 5 is
					// used, and the first row is taken if several match.
					dtDomFacturacion = NegFicha.EjecutarSelect(" SELECT "+ 
                            "CliDomicilio.idCliDomicilio,"+ 
                            "CliDomicilio.Direccion,"+ 
                            "CliDomicilio.Poblacion,"+ 
                            "TipProvincia.DesTipProvincia,"+ 
                            "CliDomicilio.CP " +
                            "FROM " + 
                            "CliDomicilio LEFT OUTER JOIN " + 
                            "TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " + 
                            " WHERE" + 
                            "(CliDomicilio.idCliente = " + pidCliente.ToString() + ") AND" + 
                            "(CliDomicilio.Predeterminado = 1) AND" + 
                            "(CliDomicilio.idTipDomicilioCliente= 5 )");
					// With no matching address, idCliDomicilio stays -1 and the address text
					// fields stay empty.
					if (dtDomFacturacion.Rows.Count > 0)
					{
						existe_DomFacturacion = true;
					}
					if (existe_DomFacturacion)
					{
						idCliDomicilio = Convert.ToInt32(dtDomFacturacion.Rows[0][0]);
					}
					if (existe_DomFacturacion)
					{
						Direccion = Convert.ToString(dtDomFacturacion.Rows[0][1]);
					}
					if (existe_DomFacturacion)
					{
						Poblacion = Convert.ToString(dtDomFacturacion.Rows[0][2]);
					}
					if (existe_DomFacturacion)
					{
						Provincia = Convert.ToString(dtDomFacturacion.Rows[0][3]);
					}
					if (existe_DomFacturacion)
					{
						CP = Convert.ToString(dtDomFacturacion.Rows[0][4]);
					}
					// Columns are read by position from the payment-condition table: 0 gives both
					// the condition and the payment form, 2 and 3 give the prompt-payment discount
					// amounts, and 4 gives the VAT type.
					if (dtCondicionPago.Rows.Count > 0)
					{
						existe_CondicionPago = true;
					}
					if (existe_CondicionPago)
					{
						IdCnPago = Convert.ToInt32(dtCondicionPago.Rows[0][0]);
					}
					if (existe_CondicionPago)
					{
						DescProPagoPer = Convert.ToInt32(dtCondicionPago.Rows[0][3]);
					}
					if (existe_CondicionPago)
					{
						DescProPagoEuros = Convert.ToInt32(dtCondicionPago.Rows[0][2]);
					}
					if (existe_CondicionPago)
					{
						idTipFormaPago = Convert.ToInt32(dtCondicionPago.Rows[0][0].ToString());
					}
					if (existe_CondicionPago)
					{
						idTipIva = Convert.ToInt32(dtCondicionPago.Rows[0][4].ToString());
					}
					// The client is informed, and the zeros set above are stored as the payment
					// data.
					if ((!existe_CondicionPago))
					{
						MessageBox.Show("El Cliente que has seleccionado no tiene condición de pago,por la tanto sera no definida", "Comprobar Condicion Pago", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					}
					// The name, payment, VAT, address and prompt-payment fields are replaced for
					// the new client. The totals written earlier still belong to the source until
					// the recalculation further down.
					NegFicha.EjecutarSQL("UPDATE "+ 
                        "Presupuesto " +
                        "SET   " +
                        "Nombre = '" + TextoSql(dtCliente.Rows[0][0].ToString()) + "',  " +
                        "RazonSocial = '" + TextoSql(dtCliente.Rows[0][1].ToString()) + "',  " +
                        "idTipFormaPago = " + Convert.ToString(idTipFormaPago) + ",  " +
                        "idCnPago = " + Convert.ToString(IdCnPago) + ",  " +
                        "idTipIva = " + Convert.ToString(idTipIva) + ",  " +
                        "idCliDomicilio = " + Convert.ToString(idCliDomicilio) + ",  " +
                        "Direccion = '" + TextoSql(Direccion) + "',  " +
                        "Poblacion = '" + TextoSql(Poblacion) + "',  " +
                        "Provincia = '" + TextoSql(Provincia) + "',  " +
                        "CP = '" + TextoSql(CP) + "',  " +
                        "DescProPagoPor =  " + Convert.ToString(DescProPagoPer) + ",  " +
                        "DescProPagoEur =" + Convert.ToString(DescProPagoEuros) + "  " +
                        "WHERE " +
                        "(idPresupuesto = " + idPresupuestoNuevo + ")");
				}
				else if ((pEsElMismoCliente == esMismoCliente))
				{
					// For the same client, the payment form, condition, VAT and address are copied
					// again from the source, with a null condition stored as 0.
					IdCnPago = 0;
					if ((drPresupuesto[7] != System.DBNull.Value))
					{
						IdCnPago = Convert.ToInt32(drPresupuesto[7]);
					}
					NegFicha.EjecutarSQL("UPDATE "+ 
                            "Presupuesto " +
                            "SET   " +
                            "idTipFormaPago = " + Convert.ToString(Convert.ToInt32(drPresupuesto[6])) + ",  " +
                            "idCnPago = " + Convert.ToString(IdCnPago) + ",  " +
                            "idTipIva = " + Convert.ToString(Convert.ToInt32(drPresupuesto[13])) + ",  " +
                            "idCliDomicilio = " + Convert.ToString(Convert.ToInt32(drPresupuesto[22])) + ",  " +
                            "Direccion = '" + TextoSql(drPresupuesto[23].ToString()) + "',  " +
                            "Poblacion = '" + TextoSql(drPresupuesto[24].ToString()) + "',  " +
                            "Provincia = '" + TextoSql(drPresupuesto[25].ToString()) + "',  " +
                            "CP = '" + TextoSql(drPresupuesto[26].ToString()) + "',  " +
                            "DescProPagoPor =  " + NegFicha.FormatoSql(drPresupuesto[27].ToString()) + ",  " +
                            "DescProPagoEur =" + NegFicha.FormatoSql(drPresupuesto[28].ToString()) + "  " +
                            "WHERE " +
                            "(idPresupuesto = " + idPresupuestoNuevo + ")");
				}
				//copiar y actualizar anexios
				this.copiarAnexo(idPresupuestoNuevo, idPresupuestoAntiguo);
				//copiar y actualizar lineas
				this.copiarLineas(idPresupuestoNuevo, idPresupuestoAntiguo);
				//copiar y actualizar transporte
				this.copiarTransporte(idPresupuestoNuevo, idPresupuestoAntiguo);
				//copiar y actualizar personal
				this.copiarPersonal(idPresupuestoNuevo, idPresupuestoAntiguo);
				// An empty date is written as '' above, which SQL Server stores as 01-01-1900.
				// These two statements turn that value back into NULL in every Presupuesto row,
				// not only the new one.
				NegFicha.EjecutarSQL("UPDATE PRESUPUESTO SET FECHA = NULL WHERE FECHA = '01-01-1900'");
				NegFicha.EjecutarSQL("UPDATE PRESUPUESTO SET FECHAVALIDEZ = NULL WHERE FECHAVALIDEZ = '01-01-1900'");
				// Only a change of client recalculates the totals, because VAT and the finance
				// surcharge depend on the client's condition. It has to run after copiarLineas,
				// since the subtotal is summed from the new budget's PreLinea rows.
				if ((!pEsElMismoCliente))
				{
					DataTable dtTablaCabFin = new DataTable();
					DataTable dtTablaCondPag = new DataTable();
					DataTable dtCondPago = new DataTable();
					DataTable dtTipIva = new DataTable();
					double SubTotalLin = negFichaFinanciero.CalcularSubTotalFactura("Presupuesto", "PreLinea", idPresupuestoNuevo);
					// The condition's description row supplies the finance surcharge percentage
					// (column 1) and a second rate (column 2) used in the header calculation.
					if ((IdCnPago.ToString() != ""))
					{
						dtCondPago = negFichaFinanciero.DescripcionCondicionPago(IdCnPago);
					}
					if ((IdCnPago.ToString() == ""))
					{
						dtCondPago = negFichaFinanciero.DescripcionCondicionPago(0);
					}
					// The VAT type is read again from the client's payment-condition table, column
					// 4.
					if ((idTipIva.ToString() != ""))
					{
						idTipIva = Convert.ToInt32(dtCondicionPago.Rows[0][4].ToString());
					}
					if ((idTipIva.ToString() == ""))
					{
						idTipIva = 0;
					}
					// ValorReal and RE give the VAT rate and the equivalence surcharge rate of
					// that VAT type; Rows[0] must exist for the calculation below.
					dtTipIva = NegFicha.EjecutarSelect("SELECT ValorReal,RE  "+ 
                            "FROM TIPIVA "+ 
                            "WHERE IDTIPIVA = " + Convert.ToString(idTipIva) + "");
					// Recomputes the header from the line subtotal, the source's discount
					// percentage (column 10), the VAT and RE rates and the two condition rates,
					// and returns the amounts in named columns.
					dtTablaCabFin = negFichaFinanciero.CalcularCabeceraFinanciero(SubTotalLin, Convert.ToDouble(drPresupuesto[10].ToString()), Convert.ToDouble(dtTipIva.Rows[0][0]), Convert.ToDouble(dtTipIva.Rows[0][1]), Convert.ToDouble(dtCondPago.Rows[0][1].ToString()), Convert.ToDouble(dtCondPago.Rows[0][2].ToString()));
					// Writes the recalculated amounts over the copied ones. RecargEquivPor and
					// RecargFinanPor take the rates themselves rather than computed amounts.
					NegFicha.EjecutarSQL("UPDATE "+ 
                            "Presupuesto " +
                            "SET   " +
                            "SubTotal = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["SUBTOTAL"].ToString()) + ",  " +
                            "DescProPagoEur = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["PROPAGOEUROS"].ToString()) + ",  " +
                            "DescEur = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["DESCEUROS"].ToString()) + ",  " +
                            "BaseImponible = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["BASEIMPONIBLE"].ToString()) + ",  " +
                            "IvaEuros = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["IVAEUROS"].ToString()) + ",  " +
                            "RecargEquivPor = " + NegFicha.FormatoSql(dtTipIva.Rows[0][1].ToString()) + ",  " +
                            "RecargEquivEur = " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["REEUROS"].ToString()) + ",  " +
                            "RecargFinanPor = " + NegFicha.FormatoSql(dtCondPago.Rows[0][1].ToString()) + ",  " +
                            "RecargFinanEur=" + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["RFEUROS"].ToString()) + ",  " +
                            "Total= " + NegFicha.FormatoSql(dtTablaCabFin.Rows[0]["TOTALCAB"].ToString()) + "  " +
                            "WHERE " +
                            "(idPresupuesto = " + idPresupuestoNuevo + ")");
				}
				// Everything has been written, so the reservation is cleared and the catch block
				// will no longer delete the new row.
				idReservado = 0;
				// The form is reloaded to show the new budget.
				this.cargarRegistro(true, idPresupuestoNuevo);
				this.cargarRegistro(true, idPresupuestoNuevo);
			}
			catch (Exception excp)
			{
				// The error is only shown; the method returns normally after the cleanup below.
				MessageBox.Show(excp.Message, "ReplicarPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				// A copy that fails before its totals are written is removed, and its annex, lines,
				// transport and staff rows go with it.
				if (idReservado != 0)
				{
					DATConSQLServer.ConexionSQLSERVER con = new DATConSQLServer.ConexionSQLSERVER();
					con.AgregarParametro("id", idReservado);
					con.EjecutarSQL("DELETE FROM Presupuesto WHERE idPresupuesto = @id");
				}
			}
		}
		/// <summary>
		/// Copies the first annex row of the current budget to the new one under a fresh id, and
		/// does nothing if the budget has no annex. An error is shown in a message box and not
		/// passed on, so ReplicarPresupuesto continues with the lines.
		/// </summary>
		private void copiarAnexo(int pidPresupuestoNuevo, int pidPresupuestoActual)
		{
			DataTable dt = new DataTable();
			DateTime FechaConveni = default(DateTime);
			DateTime FechaFinCampa = default(DateTime);
			DateTime FechaIniCampa = default(DateTime);
			DateTime FechaEnvi = default(DateTime);
			DateTime FechaIniVali = default(DateTime);
			int idAnexo;
			try
			{
				// The annex id is taken before the existence check, so it is computed even when
				// nothing is inserted.
				idAnexo = NegFicha.CalcularIdMaximo("PREANEXO");
				dt = NegFicha.EjecutarSelect(" SELECT * FROM preAnexo " + " WHERE idPresupuesto=" + Conversion.Str(pidPresupuestoActual));
				// Date columns 2 to 6 that are null keep default(DateTime) and are still written
				// as text in the INSERT.
				if ((dt.Rows.Count > 0))
				{
					//recojo los datos de las fechas correspondientes
					if ((dt.Rows[0][2] != System.DBNull.Value))
					{
						FechaConveni = Convert.ToDateTime(dt.Rows[0][2].ToString());
					}
					if ((dt.Rows[0][3] != System.DBNull.Value))
					{
						FechaFinCampa = Convert.ToDateTime(dt.Rows[0][3].ToString());
					}
					if ((dt.Rows[0][4] != System.DBNull.Value))
					{
						FechaIniCampa = Convert.ToDateTime(dt.Rows[0][4].ToString());
					}
					if ((dt.Rows[0][5] != System.DBNull.Value))
					{
						FechaEnvi = Convert.ToDateTime(dt.Rows[0][5].ToString());
					}
					if ((dt.Rows[0][6] != System.DBNull.Value))
					{
						FechaIniVali = Convert.ToDateTime(dt.Rows[0][6].ToString());
					}
					// The positional INSERT follows the PreAnexo column order: the new annex id,
					// the new budget id, five dates, three integers and two escaped text fields.
					NegFicha.EjecutarSQL("INSERT INTO PreAnexo VALUES(  " + Conversion.Str(idAnexo) + ",  " + Conversion.Str(pidPresupuestoNuevo) + ", '" + Conversions.ToString(FechaConveni) + "', '" + Conversions.ToString(FechaFinCampa) + "', '" + Conversions.ToString(FechaIniCampa) + "', '" + Conversions.ToString(FechaEnvi) + "', '" + Conversions.ToString(FechaIniVali) + "',  " + Conversion.Str(Convert.ToInt32(dt.Rows[0][7])) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[0][8])) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[0][9])) + ", '" + TextoSql(dt.Rows[0][10].ToString()) + "', '" + TextoSql(dt.Rows[0][11].ToString()) + "') ");
					// These updates turn any 01-01-1900 value in the named PreAnexo date columns
					// back into NULL, across all annex rows.
					NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechPrevEntrega = NULL WHERE FechPrevEntrega = '01-01-1900'");
					NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechRealPres = NULL WHERE FechRealPres = '01-01-1900'");
					NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechEntregCli = NULL WHERE FechEntregCli = '01-01-1900'");
					NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechIniVal = NULL WHERE FechIniVal = '01-01-1900'");
					NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechFinVal = NULL WHERE FechFinVal = '01-01-1900'");
				}
			}
			catch (Exception excp)
			{
				MessageBox.Show(excp.Message, "copiarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
			}
		}
		/// <summary>
		/// Inserts one PreLinea row for the new budget for each line of the current budget, copying
		/// the columns by position in table order.
		/// </summary>
		private void copiarLineas(int pidPresuspuestoNuevo, int pidPresupuestoActual)
		{
			DataTable dt = new DataTable();
			int idLinea;
			try
			{
				dt = NegFicha.EjecutarSelect("SELECT * FROM preLinea " + "WHERE (idPresupuesto=" + Conversion.Str(pidPresupuestoActual) + ")");
				if ((dt.Rows.Count > 0))
				{
					// The loop runs zero times on an empty result. An exception stops it, so lines
					// already inserted stay and later ones are skipped.
					for (int i = 0; i <= dt.Rows.Count - 1; i++)
					{
						// A fresh id is computed on each pass, because the previous insert has
						// just used the last one.
						idLinea = NegFicha.CalcularIdMaximo("PreLinea");
						// Decimal columns are converted to text with every comma replaced by a
						// dot, e.g. "12,5" becomes 12.5, so the unquoted literal parses as a
						// single number. Integer columns go through Str, and text columns are
						// escaped and quoted.
						NegFicha.EjecutarSQL("INSERT INTO PreLinea VALUES(  " + Conversion.Str(idLinea) + ",  " + Conversion.Str(pidPresuspuestoNuevo) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[i][2])) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[i][3])) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[i][4])) + ", '" + TextoSql(dt.Rows[i][5].ToString()) + "',  " + Strings.Replace(dt.Rows[i][6].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][7].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][8].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][9].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][10].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Conversion.Str(Convert.ToInt32(dt.Rows[i][11])) + ",  " + Strings.Replace(dt.Rows[i][12].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][13].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ", '" + TextoSql(dt.Rows[i][14].ToString()) + "',  " + Conversion.Str(Convert.ToInt32(dt.Rows[i][15])) + ", '" + TextoSql(dt.Rows[i][16].ToString()) + "', '" + TextoSql(dt.Rows[i][17].ToString()) + "',  " + Strings.Replace(dt.Rows[i][18].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ",  " + Strings.Replace(dt.Rows[i][19].ToString(), ",", ".", 1, -1, CompareMethod.Binary) + ") ");
					}
				}
			}
			catch (Exception excp)
			{
				// The error is only shown, and ReplicarPresupuesto continues with transport and
				// staff.
				MessageBox.Show(excp.Message, "copiarLineas", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
			}
		}
	}
}
