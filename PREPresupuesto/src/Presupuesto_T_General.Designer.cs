using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DevExpress.XtraGrid;

using PREFormTablaAdvGrid;
using System.Windows.Forms;
using NEGGeneral;
using NEGFichas;
using System.Data;
using PREAsignacionProyectos;
using PREHerramientaBuscar;
using PREPresupuesto.My;
using PREFormFicha;
using System.Diagnostics;
using CLPTextBox;

namespace PREPresupuesto
{
	[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Presupuesto_T_General : PREFormTablaAdvGrid.frmTabla
	{
		private NEGGeneral.General negGeneral;

		private NEGFichas.General negFichas;

		public Presupuesto_T_General()
		{
			negGeneral = new NEGGeneral.General();
			negFichas = new NEGFichas.General();
			try
			{
				InitializeComponent();
				tipoFormulario = "financiero";
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception er = ex;
				MessageBox.Show(er.Message, "CONsTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
				ProjectData.ClearProjectError();
			}
		}

		public void CmBtnImprimir_ItemClicked(object sender, ToolStripItemClickedEventArgs e)
		{
            System.Data.DataTable tInfo, dtConsulta;
            frmReport gr = new frmReport("cob");
            dtConsulta = new System.Data.DataTable();
            tInfo = new System.Data.DataTable();
            string strInforme = e.ClickedItem.Name;
            string strCodigo;
            string RutaInforme = e.ClickedItem.Tag.ToString();

            gr.CrystalReportViewer1.Dock = DockStyle.Fill;
            tInfo = negFichas.EjecutarSelect("SELECT * FROM CFGINFORME WHERE NombreInterno='" + strInforme.Replace("'", "''") + "' AND idCfgcampo=" + idCfgCampo + "", NEGGeneral.General.tipoAcceso.SQL);

            if (tInfo.Rows.Count > 0)
            {
                string idCfgTipInforme = tInfo.Rows[0]["idCfgTipInforme"].ToString();
                switch (idCfgTipInforme)
                {
                    case "1":
                        return;
                    case "2":
                        string campo = e.ClickedItem.Name.ToUpper();
                        if (campo == "PRESUPUESTO.RPT" || campo == "PRESUPUESTOSINOBSERVACIONES")
                        {
                            strInforme = comprobarIdiomaDoc(e.ClickedItem.Name);
                            strCodigo = "Exec Presupuesto_RPT '" + Convert.ToString(DevolveridTablaSeleccionada()).Replace("'", "''") + "'";
                            try
                            {
                                dtConsulta = negFichas.EjecutarSelect(strCodigo, NEGGeneral.General.tipoAcceso.SQL);

                                if (Microsoft.VisualBasic.Strings.Left(RutaInforme, 2) == @"\\")
                                {
                                    gr.reportDocument1.FileName = RutaInforme + strInforme;
                                }
                                else
                                {
                                    gr.reportDocument1.FileName = MyProject.Application.Info.DirectoryPath + RutaInforme + strInforme;
                                }

                                gr.reportDocument1.SetDataSource(dtConsulta);
                                gr.CrystalReportViewer1.ReportSource = gr.reportDocument1;
                                gr.CrystalReportViewer1.Visible = true;
                                gr.MdiParent = MdiParent;

                                gr.Dock = DockStyle.Fill;
                                gr.Show();
                            }
                            catch (Exception e1)
                            {
                                MessageBox.Show(e1.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                            }
                        }
                        return;
                }
            }
		}
        private string comprobarIdiomaDoc(string generico)
        {
            System.Data.DataTable dt;
            string cliente = Convert.ToString(GV.GetRowCellValue(GV.FocusedRowHandle, "idCliente"));
            if (cliente == "") return generico;
            dt = negFichas.EjecutarSelect("SELECT idIdiomaPres FROM cliIdioma WHERE idCliente =" + cliente, NEGGeneral.General.tipoAcceso.SQL);
            if (dt.Rows.Count < 1)
            {
                return generico;
            }
            else
            {
                int idioma = Convert.ToInt32(dt.Rows[0][0]);

                System.Data.DataTable tIdioma = negFichas.EjecutarSelect("SELECT desTipIdioma, SufInformes FROM tipIdioma WHERE idTipIdioma=" + idioma, NEGGeneral.General.tipoAcceso.SQL);
                if (tIdioma.Rows[0][0].ToString() == "ESPAÑOL")
                {
                    return generico;
                }
                else
                {
                    return "Presupuesto" + tIdioma.Rows[0][1].ToString() + ".rpt";
                }
            }
        }
        #region Designer
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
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
        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Text = "Presupuesto_T_General";
            this.Name = "Presupuesto_T_General";
        }
        private IContainer components;

        public override ContextMenuStrip CmBtnImprimir
        {
            [DebuggerNonUserCode]
            get
            {
              return base.CmBtnImprimir;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                if (base.CmBtnImprimir != null)
                {
                    base.CmBtnImprimir.ItemClicked -= this.CmBtnImprimir_ItemClicked;
                }

                base.CmBtnImprimir = value;
                if (base.CmBtnImprimir != null)
                {
                    base.CmBtnImprimir.ItemClicked += this.CmBtnImprimir_ItemClicked;
                }
            }
        }
        #endregion

    }
}
