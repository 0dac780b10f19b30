/*
 * Exports a table of sales invoices as fixed-width text lines for an external accounting program,
 * and checks such a table beforehand for missing data. ExportarAVisualConta reads the output
 * folder from CfgResidencia, creating it if needed, and builds three file names from the company
 * name. It asks before deleting existing files, then appends one line per invoice to each file
 * through EscribirFichero. The methods share state through fields: Linea is the line being built,
 * and ErrorEscritura records a failed write and stops cambioEstado from marking the invoices as
 * posted. ComprobarDtFilasSeleccionadas is separate and returns one message row per problem it
 * finds.
 */
using Microsoft.VisualBasic;
using NEGFichas;
using System;
using System.Runtime.CompilerServices;
using System.Text;
using NEGGeneral;
using System.Windows.Forms;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace NEGVisualConta {
    /// <summary>
    /// The file names, the line buffer and the flags are all instance fields that each export
    /// overwrites, so one instance handles one export at a time.
    /// </summary>
    public class General {
        /// <summary>
        /// Every database query and update in this class goes through the helper created here.
        /// </summary>
        public General()
        {
            this.NegFichas = new NEGFichas.General();
        }

        /// <summary>
        /// The caller reads only the first column of the first row, and an empty table makes it
        /// keep the default folder.
        /// </summary>
        private DataTable DevolverRutaContabilidad()
        {
            return NegFichas.EjecutarSelect(" SELECT DirRutaConta  FROM CfgResidencia", NEGGeneral.General.tipoAcceso.Aplicacion);
        }

        /// <summary>
        /// Each row of DTFacturas must have CCResidente, Nombre, NIF, IDFaVenta, Fecha and
        /// NumOficial columns. For example, folder D:\Conta and company X give the files
        /// D:\Conta\IX.CUE, IX.FAC and IX.VEN.
        /// </summary>
        public void ExportarAVisualConta(ref DataTable DTFacturas, string NombreEmpresa)
        {
            DataTable dtRuta = new DataTable();
            try
            {
                dtRuta = DevolverRutaContabilidad();
                // The default is set first, so it stays in effect when the table has no rows or
                // holds an empty string.
                this.DirFicherosConta = "C:\\CONTABILIDAD\\";
                if (dtRuta.Rows.Count <= 0)
                {
                    MessageBox.Show("No tiene configurada la ruta para exportar a contabilidad. Se guardaran los ficheros en C:\\CONTABILIDAD", "Exportar a ContaPlus 2008", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                }
                else if (!Operators.CompareString(dtRuta.Rows[0][0].ToString(), "", false).Equals(0))
                {
                    // A trailing backslash is added so that plain concatenation below forms a
                    // path, for example D:\Conta becomes D:\Conta\.
                    this.DirFicherosConta = dtRuta.Rows[0][0].ToString();
                    if (!this.DirFicherosConta.EndsWith("\\"))
                    {
                        this.DirFicherosConta += "\\";
                    }
                }
                // When Dir finds no match it returns an empty string, and the folder is then
                // created.
                if (Operators.CompareString(Microsoft.VisualBasic.FileSystem.Dir(this.DirFicherosConta, FileAttribute.Directory), "", false).Equals(0))
                {
                    Microsoft.VisualBasic.FileSystem.MkDir(this.DirFicherosConta);
                }
                this.FichAsiento = Microsoft.VisualBasic.FileSystem.FreeFile();
                this.NombreFichCuenta = this.DirFicherosConta + "I" + NombreEmpresa + ".CUE";
                this.FichApunte = Microsoft.VisualBasic.FileSystem.FreeFile();
                this.NombreFichApunte = this.DirFicherosConta + "I" + NombreEmpresa + ".FAC";
                this.FichIVA = Microsoft.VisualBasic.FileSystem.FreeFile();
                this.NombreFichIVA = this.DirFicherosConta + "I" + NombreEmpresa + ".VEN";
                this.FichError = Microsoft.VisualBasic.FileSystem.FreeFile();
                this.NombreFichError = this.DirFicherosConta + "\\Err_VisualConta.dat";
                // Existing output files are deleted only when the user answers Yes. Otherwise they
                // stay and the export stops.
                if (this.ComprobarSiExiste(this.NombreFichCuenta) || this.ComprobarSiExiste(this.NombreFichApunte) || this.ComprobarSiExiste(this.NombreFichIVA) || this.ComprobarSiExiste(this.NombreFichError))
                {
                    // The checks short-circuit, so the first file the user declines stops the run.
                    // Files confirmed before it have already been deleted, and nothing is written
                    // or marked.
                    return;
                }
                // The error flag is reset here so that a write failure from an earlier export on
                // this instance does not block marking for this one.
                this.NumAsiento = 1;
                this.ErrorEscritura = false;
                // For an empty table ultimaFila is -1, so the loop is skipped and cambioEstado
                // then runs over no rows.
                int ultimaFila = DTFacturas.Rows.Count - 1;
                for (int i = 0; i <= ultimaFila; i = checked(i + 1))
                {
                    // Each row appends a line to the .CUE, .FAC and .VEN files in that order. A
                    // row whose line fails to build is reported and skipped, and the loop goes on.
                    this.EscribirFicheroCUE(DTFacturas.Rows[i]);
                    this.EscribirFicheroFAC(DTFacturas.Rows[i]);
                    this.EscribirFicheroVEN(DTFacturas.Rows[i]);
                    this.NumAsiento = this.NumAsiento + 1;
                }
                // This runs after all rows are written. It marks every row in the table as posted,
                // unless writing to a file failed.
                if (!this.ErrorEscritura)
                {
                    this.cambioEstado(DTFacturas);
                }
            }
            catch (Exception error)
            {
                // Exceptions from the setup steps, such as the folder query or MkDir, end up here:
                // they are shown and the export ends without marking anything.
                ProjectData.SetProjectError(error);
                MessageBox.Show(error.Message, "ExportarAVisualConta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Returns true only when the file exists and the user answers No. A Yes deletes the file
        /// and returns false, and a missing file or any exception also returns false.
        /// </summary>
        private bool ComprobarSiExiste(string Fichero)
        {
            bool resultado;
            try
            {
                if (My.MyProject.Computer.FileSystem.FileExists(Fichero))
                {
                    if (MessageBox.Show("Existen datos sin importar desde VisualConta\r\n¿Desea sobreescribir el fichero " + My.MyProject.Computer.FileSystem.GetName(Fichero) + "?\r\n" + "-Nota : Si elige SI, deberá incorporar los datos de este fichero a mano " + " en VisualConta.\r\n" + "        Pulse NO para detener la importación", "Aviso Importación VisualConta", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) == DialogResult.Yes)
                    {
                        My.MyProject.Computer.FileSystem.DeleteFile(Fichero);
                        resultado = false;
                        return resultado;
                    }
                    resultado = true;
                    return resultado;
                }
            }
            catch (Exception error)
            {
                ProjectData.SetProjectError(error);
                MessageBox.Show(error.Message, "ComprobarSiExiste", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
            resultado = false;
            return resultado;
        }

        /// <summary>
        /// Builds a 67-character line: the account right-aligned in 12, the name left-aligned in
        /// 40, the letter S, and the NIF right-aligned in 14. Text longer than its field is cut to
        /// the field width.
        /// </summary>
        private void EscribirFicheroCUE(DataRow Fila)
        {
            try
            {
                if (Conversions.ToBoolean(Information.IsDBNull(RuntimeHelpers.GetObjectValue(Fila["CCResidente"]))))
                {
                    // A null account assigns 12 blanks, which also starts a fresh line.
                    this.Linea = this.PonerEspacios("", 12, "I");
                }
                else
                {
                    // This appends instead of assigning, so it relies on Linea being empty here.
                    // EscribirFicheroVEN leaves it empty after each row, and a null field
                    // concatenates as empty.
                    this.Linea += this.PonerEspacios(Fila["CCResidente"].ToString(), 12, "I");
                }
                this.Linea += this.PonerEspacios(Fila["Nombre"].ToString(), 40, "D");
                this.Linea += "S";
                this.Linea += this.PonerEspacios(Fila["NIF"].ToString(), 14, "I");
                this.EscribirFichero(this.NombreFichCuenta, this.Linea);
            }
            catch (Exception error)
            {
                ProjectData.SetProjectError(error);
                MessageBox.Show(error.Message, "EscribirFicheroCUE", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Builds one invoice line: E, S, the id right-aligned in 6, the date as ddMM and again as
        /// ddMMyy, and the official number in 13. Then come the account, name and NIF, fixed zero
        /// and blank fields, and five tax slots.
        /// </summary>
        private void EscribirFicheroFAC(DataRow Fila)
        {
            try
            {
                this.Linea = "E";
                this.Linea += "S";
                this.Linea += this.PonerEspacios(Fila["IDFaVenta"].ToString(), 6, "I");
                this.Linea += Strings.Format(Conversions.ToDate(Fila["Fecha"]), "ddMM");
                this.Linea += Strings.Format(Conversions.ToDate(Fila["Fecha"]), "ddMMyy");
                this.Linea += this.PonerEspacios(Fila["NumOficial"].ToString(), 13, "I");
                if (Conversions.ToBoolean(Information.IsDBNull(RuntimeHelpers.GetObjectValue(Fila["CCResidente"]))))
                {
                    this.Linea += this.PonerEspacios("", 12, "I");
                }
                else
                {
                    this.Linea += this.PonerEspacios(Fila["CCResidente"].ToString(), 12, "I");
                }
                this.Linea += this.PonerEspacios(Fila["Nombre"].ToString(), 40, "D");
                this.Linea += this.PonerEspacios(Fila["NIF"].ToString(), 14, "D");
                this.Linea += this.PonerEspacios("", 2, "I");
                // Gives 13 spaces followed by 0.
                this.Linea += this.PonerEspacios("0", 14, "I");
                // Replace turns any dot into a comma, so amounts carry a comma decimal mark
                // whatever separator the current culture produces.
                this.Linea += Strings.Replace(Strings.Format("0", "00.00"), ".", ",", 1, -1, CompareMethod.Binary);
                this.Linea += Strings.Space(14);
                // Returns one row per combination of tax rate and sales account for this invoice,
                // with the summed base and VAT, and leaves out groups whose base sums to zero. The
                // id is converted to an integer before it is concatenated, so only a number goes
                // into the SQL.
                DataTable dtIva = this.NegFichas.EjecutarSelect("SELECT SUM(FaVentaLin.SubTotal) AS BI, TipIva.ValorReal AS TipoIva, SUM(FaVentaLin.IVAEuros) AS IvaEuros, FaVentaLin.CCVenta FROM FaVentaLin LEFT OUTER JOIN TipIva ON FaVentaLin.idTipIva = TipIva.idTipIva GROUP BY TipIva.ValorReal, FaVentaLin.idFaVenta, FaVentaLin.CCVenta HAVING (FaVentaLin.idFaVenta =" + Conversions.ToString(Conversions.ToInteger(Fila["IDFaVenta"])) + " AND (SUM(FaVentaLin.SubTotal) <> 0))", NEGGeneral.General.tipoAcceso.Aplicacion);
                checked
                {
                    // Exactly five tax slots are always written. Rows beyond the fifth are
                    // ignored, and missing ones become zero filler; for example, two VAT rows fill
                    // slots 1 and 2 and leave slots 3 to 5 as filler.
                    int hueco = 1;
                    while (hueco <= 5)
                    {
                        if (hueco <= dtIva.Rows.Count)
                        {
                            // With a dot-decimal culture, a base of 1234.5 formats as 1234.50,
                            // becomes 1234,50, and is right-aligned in 14 characters.
                            this.Linea += this.PonerEspacios(Strings.Replace(Strings.Format(RuntimeHelpers.GetObjectValue(dtIva.Rows[hueco - 1]["BI"]), "0.00"), ".", ",", 1, -1, CompareMethod.Binary), 14, "I");
                            // The rate is not padded: 21 gives 21,00 and 4 gives 04,00.
                            this.Linea += Strings.Replace(Strings.Format(RuntimeHelpers.GetObjectValue(dtIva.Rows[hueco - 1]["TipoIVA"]), "00.00"), ".", ",", 1, -1, CompareMethod.Binary);
                            // A VAT amount of 5.5 gives 05,50, right-aligned in 14 characters.
                            this.Linea += this.PonerEspacios(Strings.Replace(Strings.Format(RuntimeHelpers.GetObjectValue(dtIva.Rows[hueco - 1]["IvaEuros"]), "00.00"), ".", ",", 1, -1, CompareMethod.Binary), 14, "I");
                            this.Linea += Strings.Replace(Strings.Format("0", "00.00"), ".", ",", 1, -1, CompareMethod.Binary);
                            this.Linea += Strings.Space(14);
                            this.Linea += "S";
                            this.Linea += "1";
                            // A null sales account or the value 0 both give 12 blanks; any other
                            // account is right-aligned in 12.
                            if (Conversions.ToBoolean(Information.IsDBNull(RuntimeHelpers.GetObjectValue(dtIva.Rows[hueco - 1]["CCVenta"]))))
                            {
                                this.Linea += Strings.Space(12);
                            }
                            else if (Operators.CompareString(dtIva.Rows[hueco - 1]["CCVenta"].ToString(), "0", false).Equals(0))
                            {
                                this.Linea += Strings.Space(12);
                            }
                            else
                            {
                                this.Linea += this.PonerEspacios(dtIva.Rows[hueco - 1]["CCVenta"].ToString(), 12, "I");
                            }
                        }
                        else
                        {
                            // A filler slot keeps the same widths as a filled one: 14, 5, 14, 5,
                            // 14, 1, 1 and 12, which is 66 characters per slot.
                            this.Linea += this.PonerEspacios("00.00", 14, "I");
                            this.Linea += Strings.Replace(Strings.Format("0", "00.00"), ".", ",", 1, -1, CompareMethod.Binary);
                            this.Linea += Strings.Space(14);
                            this.Linea += Strings.Replace(Strings.Format("0", "00.00"), ".", ",", 1, -1, CompareMethod.Binary);
                            this.Linea += Strings.Space(14);
                            this.Linea += "S";
                            this.Linea += "1";
                            this.Linea += Strings.Space(12);
                        }
                        hueco++;
                    }
                    // The counter is increased after the write call, including when that write
                    // failed.
                    this.EscribirFichero(this.NombreFichApunte, this.Linea);
                    this.NumLinea = this.NumLinea + 1;
                }
            }
            catch (Exception error)
            {
                // A failed query or conversion leaves this invoice without a .FAC line. It does
                // not set ErrorEscritura, so the invoices are still marked as posted afterwards.
                ProjectData.SetProjectError(error);
                MessageBox.Show(error.Message, "EscribirFicheroFAC", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Appends an empty line to the .VEN file for each invoice, and leaves Linea empty for the
        /// next row's .CUE line.
        /// </summary>
        private void EscribirFicheroVEN(DataRow Fila)
        {
            this.Linea = "";
            this.EscribirFichero(this.NombreFichIVA, this.Linea);
        }

        private string PonerEspacios(string texto, int NumeroEspacios, string Donde = "I")
        {
            checked
            {
                string resultado = null;
                try
                {
                    int longitud = Strings.Len(texto);
                    if (longitud > NumeroEspacios)
                    {
                        resultado = Strings.Left(texto, NumeroEspacios);
                        return resultado;
                    }
                    string lado = Donde;
                    if (Operators.CompareString(lado, "I", false).Equals(0))
                    {
                        resultado = Strings.Space(NumeroEspacios - longitud) + texto;
                        return resultado;
                    }
                    if (Operators.CompareString(lado, "D", false).Equals(0))
                    {
                        resultado = texto + Strings.Space(NumeroEspacios - longitud);
                        return resultado;
                    }
                }
                catch (Exception error)
                {
                    ProjectData.SetProjectError(error);
                    MessageBox.Show(error.Message, "PonerEspacios", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                    ProjectData.ClearProjectError();
                }
                return resultado;
            }
        }

        /// <summary>
        /// Opens the file in append mode on every call, creating it if absent. ASCII encoding
        /// writes characters such as ñ or accented letters as question marks.
        /// </summary>
        private void EscribirFichero(string Fichero, string Texto)
        {
            try
            {
                System.IO.StreamWriter streamWriter = new System.IO.StreamWriter(Fichero, true, Encoding.ASCII);
                streamWriter.WriteLine(Texto);
                streamWriter.Close();
            }
            catch (Exception error)
            {
                ProjectData.SetProjectError(error);
                // This is the only place the flag is set, and it stops cambioEstado for the whole
                // export.
                this.ErrorEscritura = true;
                MessageBox.Show(error.Message, "EscribirFichero", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Runs one UPDATE per row, setting Contabilizado to 1. An exception stops the loop, and
        /// rows already updated stay marked.
        /// </summary>
        private void cambioEstado(DataTable dtFilasSel)
        {
            checked
            {
                try
                {
                    foreach (DataRow fila in dtFilasSel.Rows)
                    {
                        int idFaVenta = Conversions.ToInteger(fila["idFaVenta"]);
                        this.NegFichas.EjecutarSQL("UPDATE FaVenta set Contabilizado=1 " + "WHERE idFaVenta=" + Conversions.ToString(idFaVenta), NEGGeneral.General.tipoAcceso.Aplicacion);
                    }
                }
                catch (Exception error)
                {
                    ProjectData.SetProjectError(error);
                    MessageBox.Show(error.Message, "cambioEstado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Returns a one-column table with a message for each problem found, and no rows when
        /// nothing is wrong. A DBNull field converts to an empty string, so null counts as empty.
        /// The table needs the columns Iva €, Total Factura, Direccion, Poblacion, Provincia and CP
        /// in addition to those the export reads.
        /// </summary>
        public DataTable ComprobarDtFilasSeleccionadas(DataTable dt)
        {

            DataTable dtErrores = new DataTable();
            dtErrores.Columns.Add("Error", typeof(string));

            DataTable dtAuxiliar;
            checked
            {
                if (dt.Rows.Count > 0)
                {
                    int ultimaFila = dt.Rows.Count - 1;
                    for (int i = 0; i <= ultimaFila; i++)
                    {
                        DataRow fila = dt.Rows[i];
                        // A row without an official number gets only this message, since the other
                        // checks run only when NumOficial is set.
                        if (Operators.CompareString(fila["NumOficial"].ToString(), "", false).Equals(0))
                        {
                            dtErrores.Rows.Add(new object[]
                            {
                                "No tiene numero oficial. Revise la factura de venta cuyo identificador es " + fila["idFaVenta"].ToString() + "."
                            });
                        }
                        else
                        {
                            if (Operators.CompareString(fila["Nombre"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "El nombre del destinatario esta vacío. Revise los datos del destinartario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["Iva €"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "El IVA en Euros esta vacío. Revise los datos de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["Total Factura"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "El total esta vacío. Revise los datos de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["NIF"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "El NIF del destinatario esta vacío. Revise los datos del destinatario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["CCResidente"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "La cuenta contable del residente esta vacía. Revise los datos del residente de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["Direccion"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "La dirección del destinatario esta vacía. Revise los datos del destinatario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["Poblacion"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "La población del destinatario esta vacía. Revise los datos del destinatario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["Provincia"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "La provincia del destinatario esta vacía. Revise los datos del destinatario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            if (Operators.CompareString(fila["CP"].ToString(), "", false).Equals(0))
                            {
                                dtErrores.Rows.Add(new object[]
                                {
                                    "El código postal del destinatario de factura esta vacío. Revise los datos del destinatario de la factura: " + fila["NumOficial"].ToString() + "."
                                });
                            }
                            // This is the same tax query that EscribirFicheroFAC uses for its
                            // slots.
                            dtAuxiliar = NegFichas.EjecutarSelect("SELECT SUM(FaVentaLin.SubTotal) AS BI, TipIva.ValorReal AS TipoIva, SUM(FaVentaLin.IVAEuros) AS IvaEuros, FaVentaLin.CCVenta FROM FaVentaLin LEFT OUTER JOIN TipIva ON FaVentaLin.idTipIva = TipIva.idTipIva GROUP BY TipIva.ValorReal, FaVentaLin.idFaVenta, FaVentaLin.CCVenta HAVING (FaVentaLin.idFaVenta =" + Conversions.ToString(Conversions.ToInteger(dt.Rows[i]["IDFaVenta"])) + " AND (SUM(FaVentaLin.SubTotal) <> 0))", NEGGeneral.General.tipoAcceso.Aplicacion);
                            // The tax rows are inspected only when the query returns two or more;
                            // a single row or none adds no message.
                            if (dtAuxiliar.Rows.Count > 1)
                            {
                                int ultimaFilaIva = dtAuxiliar.Rows.Count - 1;
                                for (int j = 0; j <= ultimaFilaIva; j++)
                                {
                                    if (Operators.CompareString(dtAuxiliar.Rows[j]["BI"].ToString(), "", false).Equals(0))
                                    {
                                        dtErrores.Rows.Add(new object[]
                                        {
                                            "La base imponible de la factura esta vacía. Revise los datos de la factura: " + fila["NumOficial"].ToString() + "."
                                        });
                                    }
                                    // TipoIva is empty when the left join finds no matching TipIva
                                    // row.
                                    if (Operators.CompareString(dtAuxiliar.Rows[j]["TipoIva"].ToString(), "", false).Equals(0))
                                    {
                                        dtErrores.Rows.Add(new object[]
                                        {
                                            "El tipo de IVA de la factura esta vacío. Revise los datos de la factura: " + fila["NumOficial"].ToString() + "."
                                        });
                                    }
                                }
                            }
                        }
                    }
                }
                // Empty input still returns the table, with its column but no rows.
                return dtErrores;
            }
        }

        /// <summary>
        /// Created in the constructor.
        /// </summary>
        private NEGFichas.General NegFichas;

        private string cadenaSQL;

        /// <summary>
        /// Ends with a backslash in both branches that set it.
        /// </summary>
        private string DirFicherosConta;

        /// <summary>
        /// A shared line buffer. The .CUE builder appends to it, so what it holds at the start of
        /// each row matters.
        /// </summary>
        private string Linea;

        private int FichAsiento;

        private int FichApunte;

        private int FichIVA;

        private int FichError;

        /// <summary>
        /// These paths are rebuilt at the start of each export, before any check or write.
        /// </summary>
        private string NombreFichCuenta;

        private string NombreFichApunte;

        private string NombreFichIVA;

        private string NombreFichError;

        /// <summary>
        /// 1 for the first invoice and increased once per row.
        /// </summary>
        private long NumAsiento;

        /// <summary>
        /// Only ever increased, once per .FAC write attempt.
        /// </summary>
        private long NumLinea;

        /// <summary>
        /// Reset at the start of each export and set only when an append fails.
        /// </summary>
        private bool ErrorEscritura;
    }
}
