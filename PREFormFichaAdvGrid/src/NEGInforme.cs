using System.Data;
using System.Windows.Forms;

namespace NEGInforme {
    // Gestor de informes: los informes de CfgInforme de un campo (idCfgCampo) en un menú de imprimir.
    public class General {
        // Cada informe es un elemento del menú: Name = NombreInterno, Text = NombreExterno, Tag = RutaInforme.
        public void CargarInformes(int idCfgCampo, ContextMenuStrip menu)
        {
            DATConSQLServer.ConexionSQLSERVER conexion = new DATConSQLServer.ConexionSQLSERVER();
            conexion.AgregarParametro("idCfgCampo", idCfgCampo);
            DataTable informes = conexion.CargarDataTable("SELECT NombreInterno, NombreExterno, RutaInforme FROM CfgInforme WHERE idCfgCampo=@idCfgCampo");
            foreach (DataRow fila in informes.Rows)
            {
                ToolStripMenuItem item = new ToolStripMenuItem(fila["NombreExterno"].ToString());
                item.Name = fila["NombreInterno"].ToString();
                item.Tag = fila["RutaInforme"].ToString();
                menu.Items.Add(item);
            }
        }
    }
}
