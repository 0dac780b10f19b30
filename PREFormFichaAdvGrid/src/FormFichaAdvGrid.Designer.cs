using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using ComponentFactory.Krypton.Toolkit;

namespace PREFormFichaAdvGrid {
    // La otra mitad de FormFichaAdvGrid: los controles y las variables que usa FormFichaAdvGrid.cs.
    // Disposición: SplitContainer1 (Panel1 barra de herramientas, Panel2 SplitContainer2);
    // SplitContainer2 (Panel1 cajas de la cabecera, Panel2 SplitContainer3);
    // SplitContainer3 (Panel1 SplitContainer4, Panel2 JTab); SplitContainer4 (Panel1 TDBGridBTN, Panel2 TDBGrid1).
    partial class FormFichaAdvGrid {

        #region Variables
        protected NEGFichas.General negFichas = new NEGFichas.General();
        protected NEGGeneral.General negGeneral = new NEGGeneral.General();
        // Carga la cuadrícula GCF del Tab Informes.
        protected NEGGeneral.General NFA = new NEGGeneral.General();

        public int idTabla;
        public object idTablaRel = "";
        public string tabla = "";
        public string tablaRel = "";
        public int idUsuario;
        public int idCfgCampo = -1;
        public int idCfgCampoRel = -1;
        public tipestadoPrincipal estadoPrincipal = tipestadoPrincipal.Editar;
        public tipestadoRelacion estadoRelacion = tipestadoRelacion.Editar;
        protected DataTable dt = new DataTable();
        protected string nomTablaRelExt = "";
        protected string NombreTablaRelSel = "";
        protected int IdConDiseño;
        #endregion

        public FormFichaAdvGrid()
        {
            InitializeComponent();
        }

        protected System.ComponentModel.IContainer components;

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }

        private void ColocarBoton(KryptonButton boton, string nombre, string texto, int x)
        {
            boton.Name = nombre;
            boton.Values.Text = texto;
            boton.Location = new Point(x, 3);
            boton.Size = new Size(85, 27);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.SplitContainer1 = new SplitContainer();
            this.SplitContainer2 = new SplitContainer();
            this.SplitContainer3 = new SplitContainer();
            this.SplitContainer4 = new SplitContainer();
            this.KryptonPanelToolBarFicha = new KryptonPanel();
            this.TBtnNuevo = new KryptonButton();
            this.TBtnEditar = new KryptonButton();
            this.TBtnEliminar = new KryptonButton();
            this.TBtnGuardar = new KryptonButton();
            this.TBtnAvisos = new KryptonButton();
            this.TDBGridBTN = new C1.Win.C1TrueDBGrid.C1TrueDBGrid();
            this.TDBGrid1 = new C1.Win.C1TrueDBGrid.C1TrueDBGrid();
            this.GCF = new C1.Win.C1TrueDBGrid.C1TrueDBGrid();
            this.JTab = new Janus.Windows.UI.Tab.UITab();
            this.btnNuevaRela = new KryptonButton();
            this.btnAceptar = new KryptonButton();
            this.btnCancelar = new KryptonButton();
            this.dtSeguridadUsuarioFicha = new DataTable();
            this.CmTBtnImprimir = new ContextMenuStrip(this.components);
            this.CMTbtnImprimirCuadricula = new ContextMenuStrip(this.components);
            this.CmTBtnAvisos = new ContextMenuStrip(this.components);
            this.WORDTStripMItem = new ToolStripMenuItem();
            this.EXCELTStripMItem = new ToolStripMenuItem();
            this.NuevoTStripMItem = new ToolStripMenuItem();
            this.GestionTStripMItem = new ToolStripMenuItem();
            this.SplitContainer1.SuspendLayout();
            this.SplitContainer2.SuspendLayout();
            this.SplitContainer3.SuspendLayout();
            this.SplitContainer4.SuspendLayout();
            this.JTab.SuspendLayout();
            this.KryptonPanelToolBarFicha.SuspendLayout();
            this.SuspendLayout();
            //
            // SplitContainer1
            //
            this.SplitContainer1.Dock = DockStyle.Fill;
            this.SplitContainer1.FixedPanel = FixedPanel.Panel1;
            this.SplitContainer1.IsSplitterFixed = true;
            this.SplitContainer1.Name = "SplitContainer1";
            this.SplitContainer1.Orientation = Orientation.Horizontal;
            this.SplitContainer1.Panel1.Controls.Add(this.KryptonPanelToolBarFicha);
            this.SplitContainer1.Panel2.Controls.Add(this.SplitContainer2);
            this.SplitContainer1.Size = new Size(972, 772);
            this.SplitContainer1.SplitterDistance = 34;
            this.SplitContainer1.SplitterWidth = 1;
            //
            // KryptonPanelToolBarFicha
            //
            this.KryptonPanelToolBarFicha.Controls.Add(this.TBtnAvisos);
            this.KryptonPanelToolBarFicha.Controls.Add(this.TBtnGuardar);
            this.KryptonPanelToolBarFicha.Controls.Add(this.TBtnEliminar);
            this.KryptonPanelToolBarFicha.Controls.Add(this.TBtnEditar);
            this.KryptonPanelToolBarFicha.Controls.Add(this.TBtnNuevo);
            this.KryptonPanelToolBarFicha.Dock = DockStyle.Fill;
            this.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha";
            this.ColocarBoton(this.TBtnNuevo, "TBtnNuevo", "Nuevo", 2);
            this.ColocarBoton(this.TBtnEditar, "TBtnEditar", "Modificar", 90);
            this.ColocarBoton(this.TBtnEliminar, "TBtnEliminar", "Eliminar", 178);
            this.ColocarBoton(this.TBtnGuardar, "TBtnGuardar", "Guardar", 266);
            this.ColocarBoton(this.TBtnAvisos, "TBtnAvisos", "Avisos", 354);
            this.TBtnGuardar.Click += new EventHandler(this.TBtnGuardar_Click);
            this.TBtnAvisos.Click += new EventHandler(this.TBtnAvisos_Click);
            //
            // SplitContainer2
            //
            this.SplitContainer2.Dock = DockStyle.Fill;
            this.SplitContainer2.Name = "SplitContainer2";
            this.SplitContainer2.Orientation = Orientation.Horizontal;
            this.SplitContainer2.Panel1.AutoScroll = true;
            this.SplitContainer2.Panel2.Controls.Add(this.SplitContainer3);
            this.SplitContainer2.Size = new Size(972, 737);
            this.SplitContainer2.SplitterDistance = 80;
            //
            // SplitContainer3
            //
            this.SplitContainer3.Dock = DockStyle.Fill;
            this.SplitContainer3.Name = "SplitContainer3";
            this.SplitContainer3.Orientation = Orientation.Horizontal;
            this.SplitContainer3.Panel1.Controls.Add(this.SplitContainer4);
            this.SplitContainer3.Panel2.Controls.Add(this.JTab);
            this.SplitContainer3.Size = new Size(972, 653);
            this.SplitContainer3.SplitterDistance = 445;
            //
            // SplitContainer4
            //
            this.SplitContainer4.Dock = DockStyle.Fill;
            this.SplitContainer4.FixedPanel = FixedPanel.Panel1;
            this.SplitContainer4.Name = "SplitContainer4";
            this.SplitContainer4.Panel1.Controls.Add(this.TDBGridBTN);
            this.SplitContainer4.Panel2.Controls.Add(this.TDBGrid1);
            this.SplitContainer4.Panel2.Controls.Add(this.GCF);
            this.SplitContainer4.Size = new Size(972, 445);
            this.SplitContainer4.SplitterDistance = 200;
            //
            // TDBGridBTN: NombreInterno, NombreExterno, idCfgCampo de cada relación
            //
            this.TDBGridBTN.Columns.Add(new C1.Win.C1TrueDBGrid.C1DataColumn("NombreInterno", typeof(string)));
            this.TDBGridBTN.Columns.Add(new C1.Win.C1TrueDBGrid.C1DataColumn("NombreExterno", typeof(string)));
            this.TDBGridBTN.Columns.Add(new C1.Win.C1TrueDBGrid.C1DataColumn("idCfgCampo", typeof(int)));
            this.TDBGridBTN.Dock = DockStyle.Fill;
            this.TDBGridBTN.Name = "TDBGridBTN";
            //
            // TDBGrid1
            //
            this.TDBGrid1.Dock = DockStyle.Fill;
            this.TDBGrid1.Name = "TDBGrid1";
            //
            // GCF: la misma relación para el Tab Informes (total cargado)
            //
            this.GCF.Name = "GCF";
            this.GCF.Visible = false;
            //
            // JTab
            //
            this.JTab.Controls.Add(this.btnNuevaRela);
            this.JTab.Controls.Add(this.btnAceptar);
            this.JTab.Controls.Add(this.btnCancelar);
            this.JTab.Dock = DockStyle.Fill;
            this.JTab.Name = "JTab";
            this.ColocarBoton(this.btnNuevaRela, "btnNuevaRela", "Nuevo reg.", 734);
            this.ColocarBoton(this.btnAceptar, "btnAceptar", "Aceptar", 820);
            this.ColocarBoton(this.btnCancelar, "btnCancelar", "Cancelar", 896);
            this.btnNuevaRela.Top = 175;
            this.btnAceptar.Top = 175;
            this.btnCancelar.Top = 175;
            this.btnAceptar.Enabled = false;
            this.btnCancelar.Enabled = false;
            //
            // dtSeguridadUsuarioFicha
            //
            this.dtSeguridadUsuarioFicha.TableName = "dtSeguridadUsuarioFicha";
            //
            // Menús de imprimir, exportar y avisos
            //
            this.CmTBtnImprimir.Items.AddRange(new ToolStripItem[] { this.WORDTStripMItem });
            this.CmTBtnImprimir.Name = "CmTBtnImprimir";
            this.CMTbtnImprimirCuadricula.Items.AddRange(new ToolStripItem[] { this.EXCELTStripMItem });
            this.CMTbtnImprimirCuadricula.Name = "CMTbtnImprimirCuadricula";
            this.WORDTStripMItem.Name = "WORDTStripMItem";
            this.WORDTStripMItem.Text = "Imprimir";
            this.EXCELTStripMItem.Name = "EXCELTStripMItem";
            this.EXCELTStripMItem.Text = "Exportar a Excel";
            this.CmTBtnAvisos.Items.AddRange(new ToolStripItem[] { this.NuevoTStripMItem, this.GestionTStripMItem });
            this.CmTBtnAvisos.Name = "CmTBtnAvisos";
            this.CmTBtnAvisos.ItemClicked += new ToolStripItemClickedEventHandler(this.CmTBtnAvisos_ItemClicked);
            this.NuevoTStripMItem.Name = "NuevoTStripMItem";
            this.NuevoTStripMItem.Text = "Nuevo aviso";
            this.GestionTStripMItem.Name = "GestionTStripMItem";
            this.GestionTStripMItem.Text = "Gestión de avisos";
            //
            // FormFichaAdvGrid
            //
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(972, 772);
            this.Controls.Add(this.SplitContainer1);
            this.Name = "FormFichaAdvGrid";
            this.Text = "FormFichaAdvGrid";
            this.SplitContainer1.ResumeLayout(false);
            this.SplitContainer2.ResumeLayout(false);
            this.SplitContainer3.ResumeLayout(false);
            this.SplitContainer4.ResumeLayout(false);
            this.JTab.ResumeLayout(false);
            this.KryptonPanelToolBarFicha.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        public SplitContainer SplitContainer1;
        public SplitContainer SplitContainer2;
        public SplitContainer SplitContainer3;
        public SplitContainer SplitContainer4;
        public KryptonPanel KryptonPanelToolBarFicha;
        public KryptonButton TBtnNuevo;
        public KryptonButton TBtnEditar;
        public KryptonButton TBtnEliminar;
        public KryptonButton TBtnGuardar;
        public KryptonButton TBtnAvisos;
        public C1.Win.C1TrueDBGrid.C1TrueDBGrid TDBGridBTN;
        public C1.Win.C1TrueDBGrid.C1TrueDBGrid TDBGrid1;
        public C1.Win.C1TrueDBGrid.C1TrueDBGrid GCF;
        public Janus.Windows.UI.Tab.UITab JTab;
        public KryptonButton btnNuevaRela;
        public KryptonButton btnAceptar;
        public KryptonButton btnCancelar;
        public DataTable dtSeguridadUsuarioFicha;
        public ContextMenuStrip CmTBtnImprimir;
        public ContextMenuStrip CMTbtnImprimirCuadricula;
        public ContextMenuStrip CmTBtnAvisos;
        public ToolStripMenuItem WORDTStripMItem;
        public ToolStripMenuItem EXCELTStripMItem;
        public ToolStripMenuItem NuevoTStripMItem;
        public ToolStripMenuItem GestionTStripMItem;
    }
}
