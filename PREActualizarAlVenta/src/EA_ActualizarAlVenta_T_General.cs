/*
 * A Windows Forms screen, built on the shared grid action form, that lets the user select sales
 * delivery note lines and post their stock movement. On load it registers a single "Actualizar
 * Stock" action and refreshes the grid. Running the action walks the selected rows; for each one
 * it reads the stock, lets Almacen update it, and then writes a movement header and a movement
 * line. The fields idHisMovMat and StockAnterior carry values between those helpers, so the order
 * of calls within each row matters.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using NEGFichas;
using PREEjecutarAccionAdvGrid;
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace PREActualizarAlVenta
{
	[DesignerGenerated]
	public class EA_ActualizarAlVenta_T_General : frmEjecutarAccionAdvGrid
	{
		private IContainer components;

		private General ngSQL;

		private Almacen negAlmacen;

		/// <summary>
		/// Header id for the current row: registroHisMovMat sets it and registroHisMovMatLinea
		/// reads it as the line's parent.
		/// </summary>
		private int idHisMovMat;

		/// <summary>
		/// Stock read before the update for the current row; it is written as the line's previous
		/// stock.
		/// </summary>
		private double StockAnterior;

		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			checked
			{
				try
				{
					if (disposing && this.components != null)
					{
						this.components.Dispose();
					}
				}
				finally
				{
					base.Dispose(disposing);
				}
			}
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			((ISupportInitialize)(this.TlbTabla)).BeginInit();
			this.TlbTabla.SuspendLayout();
			((ISupportInitialize)(this.JTab)).BeginInit();
			this.JTab.SuspendLayout();
			this.UiTabPage1.SuspendLayout();
			this.GroupBox1.SuspendLayout();
			((ISupportInitialize)(this.dtFilasSeleccionadas)).BeginInit();
			base.SuspendLayout();
			this.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White;
			this.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.ExplicitGradientAlpha;
			this.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque;
			this.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical;
			this.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent;
			this.btnVerTodos.FlatAppearance.BorderSize = 0;
			this.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnVerSeleccionados.FlatAppearance.BorderSize = 0;
			this.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnDesMarcarTodos.FlatAppearance.BorderSize = 0;
			this.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnMarcarTodos.FlatAppearance.BorderSize = 0;
			this.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnEjecutarProceso.FlatAppearance.BorderSize = 0;
			this.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnImprimir.FlatAppearance.BorderSize = 0;
			this.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.btnHerramientas.FlatAppearance.BorderSize = 0;
			this.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure;
			this.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue;
			this.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 192, 128);
			this.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow;
			this.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(255, 128, 0);
			this.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal;
			this.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black;
			this.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(224, 224, 224);
			this.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical;
			this.UiTabPage1.Text = "Actualizar Albarán Venta";
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(933, 677);
			base.KeyPreview = true;
			base.Name = "EA_ActualizarAlVenta_T_General";
			this.Text = "EA_ActualizarAlVenta_T_General";
			((ISupportInitialize)(this.TlbTabla)).EndInit();
			this.TlbTabla.ResumeLayout(false);
			((ISupportInitialize)(this.JTab)).EndInit();
			this.JTab.ResumeLayout(false);
			this.UiTabPage1.ResumeLayout(false);
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			((ISupportInitialize)(this.dtFilasSeleccionadas)).EndInit();
			base.ResumeLayout(false);
		}

		public EA_ActualizarAlVenta_T_General()
		{
			base.KeyDown += new KeyEventHandler(this.EA_ActualizarAlVenta_T_General_KeyDown);
			base.Load += new EventHandler(this.EA_ActualizarAlVenta_T_General_Load);
			this.ngSQL = new General();
			this.negAlmacen = new Almacen();
			// If InitializeComponent throws, the message is shown and construction still
			// completes, so the form may open partly laid out.
			try
			{
				this.InitializeComponent();
			}
			catch (Exception ex)
			{
				MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}

		private void EA_ActualizarAlVenta_T_General_Load(object sender, EventArgs e)
		{
			checked
			{
				try
				{
					tipoPantalla = enumTipoPantalla.T_General;
					ControlAlmacen = false;
					CmBtnEjecutarProceso.Items.Add("Actualizar Stock");
					CmBtnEjecutarProceso.Items[0].Name = "ActualizarStock";
					// With the Name set in InitializeComponent, this yields "EXEC
					// PEA_EA_ActualizarAlVenta_T_General".
					NombreProc = "EXEC PEA_" + Name;
					RefrescarGrid();
					GV.BestFitColumns();
				}
				catch (Exception ex)
				{
					MessageBox.Show(ex.Message, Name.ToUpper(), MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					ProjectData.ClearProjectError();
				}
			}
		}

		public override void EjecutarProceso(string Caso)
		{
			base.EjecutarProceso(Caso);
			checked
			{
				try
				{
					if (this.dtFilasSeleccionadas.Rows.Count > 0)
					{
						int ultimaFila = this.dtFilasSeleccionadas.Rows.Count - 1;
						for (int i = 0; i <= ultimaFila; i++)
						{
							// This read must come before ActualizarStockVentaLinea, so the line
							// records both the before and after values.
							this.StockAnterior = this.Stock(Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idMaterial"]), Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idAlmacen"]));
							this.negAlmacen.ActualizarStockVentaLinea(Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idAlVentaLin"]));
							// Rows with the same idAlVenta share one header, because the header is
							// looked up by delivery note and created only once.
							this.registroHisMovMat(Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idAlVenta"]));
							this.registroHisMovMatLinea(Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idMaterial"]), Conversions.ToInteger(this.dtFilasSeleccionadas.Rows[i]["idAlmacen"]), Conversions.ToDouble(this.dtFilasSeleccionadas.Rows[i]["Cantidad"]));
						}
					}
					// Runs even when nothing is selected, and also after every row has been
					// processed.
					this.RefrescarDatos();
				}
				catch (Exception ex)
				{
					MessageBox.Show(ex.Message, "Actualizar Stock", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					ProjectData.ClearProjectError();
				}
			}
		}

		/// <summary>
		/// Returns 0 both when MatAlmacen has no row for the pair and when the query fails after
		/// the error message is shown.
		/// </summary>
		private double Stock(int idMaterial, int idAlmacen)
		{
			checked
			{
				double result = 0.0;
				DataTable dtMatAlmacen = new DataTable();
				try
				{
					dtMatAlmacen = this.ngSQL.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" + Conversions.ToString(idMaterial) + " AND idAlmacen=" + Conversions.ToString(idAlmacen), NEGGeneral.General.tipoAcceso.DA);
					if (dtMatAlmacen.Rows.Count > 0)
					{
						result = Conversions.ToDouble(dtMatAlmacen.Rows[0]["Stock"]);
						return result;
					}
					result = 0.0;
					return result;
				}
				catch (Exception ex)
				{
					MessageBox.Show(ex.Message, "Stock", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					ProjectData.ClearProjectError();
				}
				return result;
			}
		}

		private void registroHisMovMat(int idAlVenta)
		{
			checked
			{
				DataTable dtHisMovMat = new DataTable();
				try
				{
					dtHisMovMat = this.ngSQL.EjecutarSelect("SELECT * FROM HisMovMat WHERE idAlVenta=" + Conversions.ToString(idAlVenta), NEGGeneral.General.tipoAcceso.DA);
					// A header for this delivery note is inserted only when none exists; otherwise
					// the existing header's id is reused.
					if (dtHisMovMat.Rows.Count < 1)
					{
						DataTable dtUsuario = new DataTable();
						this.idHisMovMat = this.ngSQL.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.DA);
						dtUsuario = this.ngSQL.EjecutarSelect("SELECT * FROM CfgUsuario WHERE idCfgUsuario=" + Conversions.ToString(this.idUsuario), NEGGeneral.General.tipoAcceso.ADM);
						int idPersonal;
						if (dtUsuario.Rows.Count > 0)
						{
							idPersonal = Conversions.ToInteger(dtUsuario.Rows[0]["idPersonal"]);
						}
						else
						{
							// A user with no CfgUsuario row is recorded with idPersonal 0.
							idPersonal = 0;
						}
						// Both strings follow the current culture's short date and long time
						// patterns, so the stored text varies by machine locale.
						string fecha = string.Format("{0:d}", DateTime.Now);
						string hora = string.Format("{0:T}", DateTime.Now);
						this.ngSQL.EjecutarSQL("INSERT INTO HisMovMat VALUES(" + Conversions.ToString(this.idHisMovMat) + ", '" + fecha + "', '" + hora + "', -1, " + Conversions.ToString(idAlVenta) + ", -1, " + Conversions.ToString(idPersonal) + ", 'VENTA') ", NEGGeneral.General.tipoAcceso.DA);
					}
					else
					{
						this.idHisMovMat = Conversions.ToInteger(dtHisMovMat.Rows[0]["idHisMovMat"]);
					}
				}
				catch (Exception ex)
				{
					MessageBox.Show(ex.Message, "Registro HisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void registroHisMovMatLinea(int idMaterial, int idAlmacen, double cantidad)
		{
			checked
			{
				try
				{
					int idHisMovMatLinea = this.ngSQL.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.DA);
					// Read after the stock update, so this holds the new stock. For example, stock
					// 10 before and a sale of 3 gives 10 and 7.
					double stockActual = this.Stock(idMaterial, idAlmacen);
					// The sold quantity is stored negated; for example, a sale of 3 is written as
					// -3.
					cantidad *= -1.0;
					// InvariantCulture keeps "2.5" rather than "2,5", which would otherwise add an
					// extra value to the VALUES list.
					this.ngSQL.EjecutarSQL(string.Concat(new string[]
					{
						"INSERT INTO HisMovMatLinea VALUES(",
						Conversions.ToString(idHisMovMatLinea),
						", ",
						Conversions.ToString(this.idHisMovMat),
						", ",
						Conversions.ToString(idMaterial),
						", ",
						Conversions.ToString(idAlmacen),
						", ",
						this.StockAnterior.ToString(CultureInfo.InvariantCulture),
						", ",
						stockActual.ToString(CultureInfo.InvariantCulture),
						", ",
						cantidad.ToString(CultureInfo.InvariantCulture),
						", '')"
					}), NEGGeneral.General.tipoAcceso.DA);
				}
				catch (Exception ex)
				{
					MessageBox.Show(ex.Message, "Registro HisMovMatLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
					ProjectData.ClearProjectError();
				}
			}
		}

		private void EA_ActualizarAlVenta_T_General_KeyDown(object sender, KeyEventArgs e)
		{
			if (e.KeyCode == Keys.F1)
			{
				// F1 opens the compiled help file, found by relative path, at a fixed topic id.
				Help.ShowHelp(this, "RECURSOS\\AYU\\Ayuda.chm", HelpNavigator.TopicId, "1811");
			}
		}
	}
}
