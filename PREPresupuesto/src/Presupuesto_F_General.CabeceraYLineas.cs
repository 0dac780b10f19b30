/*
 * Handles the header and line boxes of a financial record form: opening linked search windows,
 * filling price, payment and address boxes from the business layer, and recalculating line and
 * header totals. Most flows follow the same path: a button handler stores itself in ultimoBoton,
 * opens an FRMBuscar window through LanzarVentanaBusqueda or NegGeneral.AbrirVentana, then reads
 * the boxes, queries negFichaFinanciero or NegFicha and writes the results back. The line boxes
 * end in CalcularDatosLinea and the header boxes in CalculoDatosCabecera, and each of these first
 * turns blank numeric boxes into "0" so the double conversions do not throw. The fields NumOficial
 * and idCfgContador track text_1 and text_20, and ultimoBoton, casoBusqueda and
 * abiertoDesdeBusqueda carry search state between calls. Most methods catch their own exceptions
 * and report them in a message box captioned with the method name.
 */
using System;
using System.ComponentModel;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using PREHerramientaBuscar;
using ComponentFactory.Krypton.Toolkit;
using PREFormFicha;

namespace PREPresupuesto
{
	public partial class Presupuesto_F_General : PREFormFichaFinanciero.FormFichaFinanciero
	{
		
		/// <summary>
		/// Wires the Activated and Load handlers and creates the business-layer objects. It also
		/// sets a placeholder ultimoBoton, whose Name is empty, so the Activated handler can read
		/// ultimoBoton.Name before any search button has been clicked.
		/// </summary>
		public Presupuesto_F_General() : base()
		{
			this.Activated += new System.EventHandler(PRESUPUESTO_F_General_Activated);
			this.Load += new System.EventHandler(Presupuesto_F_General_Load);
			NegGeneral = new NEGGeneral.General();
			NegFicha = new NEGFichas.General();
			negFichaFinanciero = new NEGFichas.Financiero();
			ultimoBoton = new ComponentFactory.Krypton.Toolkit.KryptonButton();
			
			//This call is required by the Windows Form Designer.
			try {
				InitializeComponent();
			}
			catch (System.Exception ex) {
				// A failure in InitializeComponent is shown to the user and construction carries
				// on with whatever controls were created.
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
			
		}
		
		/// <summary>
		/// Clears the search-bound plain text boxes that sit directly in SplitContainer4.Panel2,
		/// not in nested containers. A box qualifies only if all four conditions hold. Its search
		/// position, compared as a string, must sort at or after "0": "2" passes, while "-1" fails
		/// because '-' sorts before '0'. Its entity must not be CfgContador, so the counter box
		/// keeps its value. Its text type must be Texto, and its entity must not be empty.
		/// </summary>
		private void LimpiarCajasCabecera()
		{
			object objeto = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(new object());
			
			
			try {
				foreach (object objeto_loopVariable in SplitContainer4.Panel2.Controls) {
					objeto = System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(objeto_loopVariable);
					if (objeto is CLPTextBox.TextBoxEx) {
						if ((Microsoft.VisualBasic.Strings.Compare(((CLPTextBox.TextBoxEx)objeto).CbBuscarPosicion.ToString(), "0", false) >= 0) && 
							(Microsoft.VisualBasic.Strings.Compare(((CLPTextBox.TextBoxEx)objeto).CbBuscarEntidad.ToString(), "CfgContador", false) != 0) && 
							(((CLPTextBox.TextBoxEx)objeto).CbTipoTexto == CLPTextBox.TipTexto.Texto) && 
							(Microsoft.VisualBasic.Strings.Compare(((CLPTextBox.TextBoxEx)objeto).CbBuscarEntidad.ToString(), "", false) != 0)) {
							((CLPTextBox.TextBoxEx)objeto).Text = "";
						}
					}
				}
			} catch (System.Exception ex) {
				// Errors are recorded and dropped without a message, so a failing control just
				// leaves the remaining boxes as they were.
				ProjectData.SetProjectError(ex);
				ProjectData.ClearProjectError();
			}
		}
		
		private void ComprobarContador()
		{
			
			try {
				// The predefined counter is checked only when estadoPrincipal converts to 1; any
				// other state leaves text_1, text_20 and text_32 untouched.
				if (Conversions.ToInteger(estadoPrincipal) == 1) {
					NegFicha.ComprobarContadorPredefinido(text_1, text_20, text_32, idCfgCampo, tabla);
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "Comprobar Contador", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Empties the five default-address boxes (text_22 to text_26) only when limpiar is true.
		/// </summary>
		private void LimpiarCajasDomicilioPredeterminado(bool limpiar)
		{
			
			try {
				if (limpiar) {
					text_22.Text = "";
					text_23.Text = "";
					text_24.Text = "";
					text_26.Text = "";
					text_25.Text = "";
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "LimpiarCajasDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void EnlazarDomicilioPredeterminado()
		{
			DataTable dt = new DataTable();
			
			try {
				// Nothing happens without a client in text_2.
				if (Microsoft.VisualBasic.Strings.Compare(text_2.Text, "", false) != 0) {
					// text_2 goes through an integer conversion before being placed in the SQL
					// text, so only a number reaches the query; non-numeric text throws and ends
					// in the message box below.
					dt = NegFicha.EjecutarSelect(" SELECT        CliDomicilio.idCliDomicilio,        CliDomicilio.Direccion,        CliDomicilio.Poblacion,        TipProvincia.DesTipProvincia,        CliDomicilio.CP FROM        CliDomicilio LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  WHERE        (CliDomicilio.idCliente = " + Conversions.ToInteger(text_2.Text).ToString() + ") AND        (CliDomicilio.Predeterminado = 1) AND    \t(CliDomicilio.idTipDomicilioCliente= 5 )", NEGGeneral.General.tipoAcceso.Lectura);
					// The boxes are cleared before filling, so a client without a matching address
					// leaves them empty rather than showing the previous client's address.
					LimpiarCajasDomicilioPredeterminado(true);
					
					if (dt.Rows.Count > 0) {
						// Only the first row is used. Result columns map by position: 0 id to
						// text_22, 1 address to text_23, 2 town to text_24, 4 postcode to text_26
						// and 3 province description to text_25.
						text_22.Text = dt.Rows[0][0].ToString();
						text_23.Text = dt.Rows[0][1].ToString();
						text_24.Text = dt.Rows[0][2].ToString();
						text_26.Text = dt.Rows[0][4].ToString();
						text_25.Text = dt.Rows[0][3].ToString();
					} else {
						MessageBox.Show("El Cliente " + text_4.Text.ToLower() + "  no tiene ningún domicilio que sea de envio.", "Enlazar Domicilio de Tipo Envio", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					}
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "EnlazarDomicilioPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Resets the line boxes before a new material or concept search. txtprelinea_6 becomes "1"
		/// and is copied to txtprelinea_18, txtprelinea_19 becomes "0", and both id boxes become
		/// "-1". It then points txtprelinea_5 and the button Tag at the search entity; "Material"
		/// becomes "MaterialVenta" and any other name is kept as given.
		/// </summary>
		private void BusquedaRadioButton(string NombraTabla, object sender)
		{
			
			
			try {
				txtprelinea_6.Text = "1";
				txtprelinea_18.Text = txtprelinea_6.Text;
				
				txtprelinea_19.Text = "0";
				
				txtprelinea_4.Text = "-1";
				txtprelinea_3.Text = "-1";
				
				txtprelinea_5.CbBuscarPosicion = 2;
				if (Microsoft.VisualBasic.Strings.Compare(NombraTabla, "Material", false) == 0) {
					BtnBusquedaEspecial.Tag = NombraTabla + "Venta";
					txtprelinea_5.CbBuscarEntidad = NombraTabla + "Venta";
				} else {
					BtnBusquedaEspecial.Tag = NombraTabla;
					txtprelinea_5.CbBuscarEntidad = NombraTabla;
				}
				
				ultimoBoton = (KryptonButton)sender;
				// The search opens with the sender's Tag. When the sender is BtnBusquedaEspecial,
				// that is the Tag assigned just above.
				LanzarVentanaBusqueda(((KryptonButton)sender).Tag.ToString(), (KryptonButton)sender);
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BusquedaRadioButton", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void AsignarValorDatosLinea()
		{
			
			
			try {
				
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_6.Text, "", false) == 0)) {
					txtprelinea_6.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_7.Text, "", false) == 0)) {
					txtprelinea_7.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_8.Text, "", false) == 0)) {
					txtprelinea_8.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_9.Text, "", false) == 0)) {
					txtprelinea_9.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_10.Text, "", false) == 0)) {
					txtprelinea_10.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_12.Text, "", false) == 0)) {
					txtprelinea_12.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(txtprelinea_13.Text, "", false) == 0)) {
					txtprelinea_13.Text = "0";
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "AsignarValorDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Recomputes the line amounts from txtprelinea_6, _7 and _9, passing the Pedido entity
		/// kind. It writes SUBTOTAL to txtprelinea_8, DESCEUROS to txtprelinea_10 and TOTALLINEA to
		/// txtprelinea_13. Only the first returned row is read, so an empty result throws and is
		/// shown in the message box.
		/// </summary>
		private void CalcularDatosLinea()
		{
			DataTable dt = new DataTable();
			
			try {
				AsignarValorDatosLinea();
				dt = negFichaFinanciero.CalcularLineaFinanciero(Conversions.ToDouble(txtprelinea_6.Text), Conversions.ToDouble(txtprelinea_7.Text), Conversions.ToDouble(txtprelinea_9.Text), NEGFichas.Financiero.Entidad.Pedido);
				txtprelinea_8.Text = dt.Rows[0]["SUBTOTAL"].ToString();
				txtprelinea_10.Text = dt.Rows[0]["DESCEUROS"].ToString();
				txtprelinea_13.Text = dt.Rows[0]["TOTALLINEA"].ToString();
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Header counterpart of AsignarValorDatosLinea: blank header numeric boxes become "0"
		/// before CalculoDatosCabecera converts them.
		/// </summary>
		private void AsignarValorCajasCabecera()
		{
			
			
			try {
				if ((Microsoft.VisualBasic.Strings.Compare(text_9.Text, "", false) == 0)) {
					text_9.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_10.Text, "", false) == 0)) {
					text_10.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_11.Text, "", false) == 0)) {
					text_11.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_12.Text, "", false) == 0)) {
					text_12.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_14.Text, "", false) == 0)) {
					text_14.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_15.Text, "", false) == 0)) {
					text_15.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_16.Text, "", false) == 0)) {
					text_16.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_17.Text, "", false) == 0)) {
					text_17.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_19.Text, "", false) == 0)) {
					text_19.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_18.Text, "", false) == 0)) {
					text_18.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_27.Text, "", false) == 0)) {
					text_27.Text = "0";
				}
				if ((Microsoft.VisualBasic.Strings.Compare(text_28.Text, "", false) == 0)) {
					text_28.Text = "0";
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "AsignarValorCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Recomputes the header totals, but only after FormularioCargado is true, so calls made
		/// while the form is still loading do nothing.
		/// </summary>
		private void CalculoDatosCabecera()
		{
			DataTable dt = new DataTable();
			double subtotallinea = 0;
			
			
			try {
				if (FormularioCargado) {
					// The subtotal comes from negFichaFinanciero for this record's idTabla, using
					// the header and line table names, not from the text in text_9.
					subtotallinea = negFichaFinanciero.CalcularSubTotalFactura("Presupuesto", "PreLinea", Conversions.ToInteger(idTabla));
					AsignarValorCajasCabecera();
					// The third argument is the element at index 2 of text_13's selected item,
					// read through late binding. The other inputs are text_10, text_15, text_17
					// and text_27, which AsignarValorCajasCabecera has just made non-blank.
					dt = negFichaFinanciero.CalcularCabeceraFinanciero(subtotallinea, Conversions.ToDouble(text_10.Text), Conversions.ToDouble(NewLateBinding.LateIndexGet(((ComboBox)text_13).SelectedItem, new object[] { 2 }, null)), Conversions.ToDouble(text_15.Text), Conversions.ToDouble(text_17.Text), Conversions.ToDouble(text_27.Text));
					// Results overwrite the header boxes, including text_9, which is replaced by
					// the computed SUBTOTAL.
					text_9.Text = dt.Rows[0]["SUBTOTAL"].ToString();
					text_11.Text = dt.Rows[0]["DESCEUROS"].ToString();
					text_28.Text = dt.Rows[0]["PROPAGOEUROS"].ToString();
					text_12.Text = dt.Rows[0]["BASEIMPONIBLE"].ToString();
					text_14.Text = dt.Rows[0]["IVAEUROS"].ToString();
					text_18.Text = dt.Rows[0]["RFEUROS"].ToString();
					text_16.Text = dt.Rows[0]["REEUROS"].ToString();
					text_19.Text = dt.Rows[0]["TOTALCAB"].ToString();
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void PRESUPUESTO_F_General_Activated(object sender, System.EventArgs e)
		{
			
			
			try {
				// The flag is cleared only once ultimoBoton has a non-empty Name; the
				// constructor's placeholder button has none, so the flag stays set until a named
				// button has been stored.
				if (abiertoDesdeBusqueda && !(Microsoft.VisualBasic.Strings.Compare(ultimoBoton.Name, "", false) == 0)) {
					abiertoDesdeBusqueda = false;
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "PRESUPUESTO_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void Presupuesto_F_General_Load(object sender, System.EventArgs e)
		{
			
			
			try {
				// The counter check runs first so that NumOficial and idCfgContador are read from
				// the values it may have set. A non-numeric text_20 throws, which skips the
				// remaining defaults.
				ComprobarContador();
				NumOficial = text_1.Text;
				idCfgContador = Conversions.ToInteger(text_20.Text);
				
				//Carga Descricion Total (eliminar descricion)
				if (Microsoft.VisualBasic.Strings.Compare(text_7.Text, "", false) == 0) {
					// Without a payment condition in text_7, its description in text_31 is
					// cleared.
					text_31.Text = "";
				}
				if (Microsoft.VisualBasic.Strings.Compare(text_29.Text, "", false) == 0) {
					// An empty text_29 defaults to "1".
					text_29.Text = "1";
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, this.Name, MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void btnAceptar_Click(object sender, System.EventArgs e)
		{
			string nombretabla = tablaRel.ToString();
			
			// The header is recalculated only when tablaRel is exactly "prelinea", compared
			// case-sensitively; any other value does nothing. This handler has no catch of its
			// own.
			if (Microsoft.VisualBasic.Strings.Compare(nombretabla, "prelinea", false) == 0) {
				CalculoDatosCabecera();
			}
		}
		
		private void BtnBuscarCliDomicilio_Click(object sender, System.EventArgs e)
		{
			
			
			try {
				// A client must be chosen first because the address search is filtered by the
				// client in text_2.
				if (Microsoft.VisualBasic.Strings.Compare(text_2.Text, "", false) == 0) {
					MessageBox.Show("Por Favor,antes de escoger un Domicilio,\r\ndebés seleccionar un cliente", "Selección Domicilio", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					return;
				}
				
				FRMBuscar ventanabusqueda;
				string nombrecabeceraFuente = ((KryptonButton)sender).Tag.ToString();
				// The button Tag serves both as the search entity and as the source name, and the
				// client text is passed as the filter.
				ventanabusqueda = new FRMBuscar(nombrecabeceraFuente, SplitContainer4, nombrecabeceraFuente, dtSeguridadUsuarioFicha, Conversions.ToInteger(idUsuario), false, text_2.Text, null);
				NegGeneral.AbrirVentana(ventanabusqueda, this, NEGGeneral.General.tipoFormulario.BusquedaVinculada);
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BtnBuscarCliDomicilio_Click_1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Stores the button and opens its search with no error handling of its own.
		/// </summary>
		private void BusquedaPersonal_Click(object sender, System.EventArgs e)
		{
			this.ultimoBoton = (KryptonButton)sender;
			LanzarVentanaBusqueda(((KryptonButton)sender).Tag.ToString(), (KryptonButton)sender);
		}
		
		private void BusquedaCliente_Click(object sender, System.EventArgs e)
		{
			DataTable dt = new DataTable();
			
			
			try {
				// Search-bound header boxes are cleared before the new client is chosen, so values
				// tied to the previous client do not remain.
				LimpiarCajasCabecera();
				ultimoBoton = (KryptonButton)sender;
				LanzarVentanaBusqueda(((KryptonButton)sender).Tag.ToString(), (KryptonButton)sender);
				
				// text_2 is read right after the search window call returns; when it holds a
				// client, that client's payment defaults are loaded.
				if (Microsoft.VisualBasic.Strings.Compare(text_2.Text, "", false) != 0) {
					dt = negFichaFinanciero.EnlazarFormaCondicionPago(Conversions.ToInteger(text_2.Text));
					if (dt.Rows.Count > 0) {
						// Columns map by position: 0 to text_6, 1 to text_31, 2 to text_17 and 3
						// to text_27. Column 5 goes to text_7, which defaults to "0" when the
						// value is DBNull, and column 4, as text, goes to text_13.
						text_6.SelectedValue = dt.Rows[0][0];
						text_31.Text = dt.Rows[0][1].ToString();
						text_17.Text = dt.Rows[0][2].ToString();
						text_27.Text = dt.Rows[0][3].ToString();
						text_7.Text = "0";
						if (dt.Rows[0][5] != System.DBNull.Value) {
							text_7.Text = dt.Rows[0][5].ToString();
						}
						text_13.SelectedValue = dt.Rows[0][4].ToString();
						EnlazarDomicilioPredeterminado();
					}
				}
				// Header totals are recalculated even when no client was chosen.
				CalculoDatosCabecera();
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BusquedaCliente_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// Records the search case and builds an FRMBuscar bound to the container the button lives
		/// in. A button on a SplitterPanel binds to SplitContainer4 and a button on a Janus tab
		/// page binds to JTab. For any other parent, null is passed to AbrirVentana.
		/// </summary>
		public void LanzarVentanaBusqueda(string nombretabla, KryptonButton boton)
		{
			this.casoBusqueda = nombretabla;
			FRMBuscar ventanabusqueda;
			if (boton.Parent is SplitterPanel) {
				ventanabusqueda = new FRMBuscar(nombretabla, SplitContainer4, Conversions.ToString(tablaRel), dtSeguridadUsuarioFicha, Conversions.ToInteger(idUsuario), false, 0, null);
			} else if (boton.Parent is Janus.Windows.UI.Tab.UITabPage) {
				ventanabusqueda = new FRMBuscar(nombretabla, this.JTab, Conversions.ToString(tablaRel), dtSeguridadUsuarioFicha, Conversions.ToInteger(idUsuario), 0, null);
			} else {
				ventanabusqueda = null;
			}
			
			NegGeneral.AbrirVentana(ventanabusqueda, this, NEGGeneral.General.tipoFormulario.BusquedaVinculada);
		}
		
		private void BtnBuscarCfgContador_Click(object sender, System.EventArgs e)
		{
			FRMBuscar ventanabusqueda;
			string nombrecabeceraFuente = ((KryptonButton)sender).Tag.ToString();
			
			try {
				// The counter search is filtered by idCfgCampo.
				ventanabusqueda = new FRMBuscar(nombrecabeceraFuente, SplitContainer4, nombrecabeceraFuente, dtSeguridadUsuarioFicha, Conversions.ToInteger(idUsuario), false, idCfgCampo, null);
				NegGeneral.AbrirVentana(ventanabusqueda, this, NEGGeneral.General.tipoFormulario.BusquedaVinculada);
				// After the search, a fresh number is requested for the counter in text_20 and the
				// form's tabla. NumOficial and idCfgContador are then refreshed the same way the
				// Load handler sets them.
				text_1.Text = NegFicha.Contador(Conversions.ToInteger(text_20.Text), tabla);
				NumOficial = text_1.Text;
				idCfgContador = Conversions.ToInteger(text_20.Text);
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BtnBuscarCfgContador_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void text_1_KeyUp1(object sender, KeyEventArgs e)
		{
			
			try {
				// Keeps NumOficial in step with manual edits to text_1 on every key release.
				NumOficial = text_1.Text;
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "text_1_KeyUp1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void BtnBusquedaEspecial_Click(object sender, System.EventArgs e)
		{
			DataTable dt = new DataTable();
			
			
			try {
				// The checked radio button picks the search entity; with neither checked, no
				// search opens but the line is still recalculated below.
				if (RadioButMaterial.Checked) {
					BusquedaRadioButton("Material", sender);
				} else if (RadioButConceptosFacturables.Checked) {
					BusquedaRadioButton("CntFacturable", sender);
				}
				
				double precio = 0;
				if (RadioButMaterial.Checked) {
					// A material price needs both a material id in txtprelinea_3 and a client in
					// text_2. Only emptiness is tested, so the "-1" placed by BusquedaRadioButton
					// still triggers a lookup with -1.
					if (Microsoft.VisualBasic.Strings.Compare(txtprelinea_3.Text, "", false) != 0) {
						if (Microsoft.VisualBasic.Strings.Compare(text_2.Text, "", false) != 0) {
							dt = (DataTable) negFichaFinanciero.PrecioCliente(Conversions.ToInteger(text_2.Text), Conversions.ToInteger(txtprelinea_3.Text), "MATERIAL");
							
							if (dt.Rows.Count > 0) {
								precio = Conversions.ToDouble(dt.Rows[0][0]);
								// Formats the price with two decimals and group separators in the
								// current culture; 1234.5 becomes "1,234.50" under an en-US
								// culture.
								txtprelinea_7.Text = Strings.Format(precio, "#,##0.00");
								txtprelinea_9.Text = dt.Rows[0][1].ToString();
								txtprelinea_16.Text = dt.Rows[0][2].ToString();
								txtprelinea_17.Text = dt.Rows[0][3].ToString();
							} else {
								// With no price row, the price and discount become "0" and both
								// extra boxes are blanked.
								txtprelinea_7.Text = "0";
								txtprelinea_9.Text = "0";
								txtprelinea_16.Text = "";
								txtprelinea_17.Text = "";
							}
						} else {
							MessageBox.Show("Debería haber seleccionado antes el cliente", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
						}
					}
				} else if (RadioButConceptosFacturables.Checked) {
					// A billable concept price needs only the concept id in txtprelinea_4. Its
					// discount is always reset to "0" and the extra boxes are blanked.
					if (Microsoft.VisualBasic.Strings.Compare(txtprelinea_4.Text, "", false) != 0) {
						dt = negFichaFinanciero.PrecioCntFacturable(Conversions.ToInteger(txtprelinea_4.Text));
						if (dt.Rows.Count > 0) {
							precio = Conversions.ToDouble(dt.Rows[0][0]);
							txtprelinea_7.Text = Strings.Format(precio, "#,##0.00");
							txtprelinea_9.Text = "0";
							txtprelinea_16.Text = "";
							txtprelinea_17.Text = "";
						} else {
							txtprelinea_7.Text = "0";
							txtprelinea_9.Text = "0";
							txtprelinea_16.Text = "";
							txtprelinea_17.Text = "";
						}
					}
				}
				
				// The line is recalculated on every path, using whatever price and discount are
				// now in the boxes.
				CalcularDatosLinea();
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		/// <summary>
		/// If text_7 is empty or not numeric, or the condition returns no rows, the error is
		/// shown in a message box.
		/// </summary>
		private void BtnCnPago_Click(object sender, System.EventArgs e)
		{
			DataTable dt = new DataTable();
			try {
				this.ultimoBoton = (KryptonButton)sender;
				LanzarVentanaBusqueda(((KryptonButton)sender).Tag.ToString(), (KryptonButton)sender);
				// After the search, text_7 is read as the payment condition id, and its
				// description, text_17 and text_27 are filled from the first row. The header
				// recalculation then uses the new text_17 and text_27 values.
				dt = negFichaFinanciero.DescripcionCondicionPago(Conversions.ToInteger(text_7.Text));
				text_31.Text = dt.Rows[0][0].ToString();
				text_17.Text = dt.Rows[0][1].ToString();
				text_27.Text = dt.Rows[0][2].ToString();
				CalculoDatosCabecera();
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "BtnCnPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}
		
		private void CMCombo_ItemClicked(object sender, ToolStripItemClickedEventArgs e)
		{
			CLPComboBox.ComboBoxEx combo = new CLPComboBox.ComboBoxEx();
			
			
			try {
				// The combo is the control that opened the context menu. The local tabla below is
				// that combo's entity, not the form's tabla field.
				combo = (CLPComboBox.ComboBoxEx)((ContextMenuStrip)sender).SourceControl;
				string tabla = combo.CbBuscarEntidad;
				// Column names follow the entity name; for example, "TipProvincia" gives
				// idTipProvincia and desTipProvincia.
				string campoid = "id" + tabla;
				string campodes = "des" + tabla;
				
				string elementomenu = e.ClickedItem.Name;
				// Only the "NuevoMenuItem" entry is handled; other menu items do nothing.
				if (Microsoft.VisualBasic.Strings.Compare(elementomenu, "NuevoMenuItem", false) == 0) {
					
					PREFormTablaTipo.FormTablaTipo formularioTipo;
					formularioTipo = new PREFormTablaTipo.FormTablaTipo(tabla, this.Width, this.Height, this.Top);
					formularioTipo.ShowInTaskbar = false;
					formularioTipo.Dock = DockStyle.Fill;
					formularioTipo.Owner = this;
					formularioTipo.NomFormularioLlamador = this.Name;
					// Opens the type-table form modally, owned by this form. Once it closes, the
					// combo is reloaded so newly added entries appear.
					formularioTipo.ShowDialog();
					NegFicha.CargarCombo(tabla, campoid, campodes, 0, combo, NEGGeneral.General.tipoConsulta.SQL, NEGGeneral.General.tipoAcceso.Lectura);
				}
			} catch (System.Exception ex) {
				ProjectData.SetProjectError(ex);
				MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}

	}
}
