' Provides the data and arithmetic behind sales invoice screens: it fills combo boxes and reads
' recipient, payment-term, bank, ledger-account and invoice rows through NGSQL, turns amounts into
' formatted line and header totals, and checks or moves an invoice's state. Most methods overwrite
' the shared DtDatos table and return it or a value taken from it, so each call replaces what the
' previous one left there. When a lookup finds no rows, a placeholder row is added so callers
' still get a table of the expected shape. Exceptions are caught and shown in a message box, and
' those functions then return Nothing.
Imports System.Drawing
Imports System.Windows.Forms

Public Class General
    ''' <summary>
    ''' Every query in this class goes through this object, as SQL text built by string
    ''' concatenation and run by EjecutarSelect or EjecutarSQL.
    ''' </summary>
    Protected NGSQL As New NEGFichas.General

    ''' <summary>
    ''' Set only by the two-argument constructor; ObtenerDiseñoCheckContabilizado reads it, so that
    ''' instance must be built with the invoice id first or it queries invoice 0.
    ''' </summary>
    Private idTablaSeleccionada As Integer
    Private idTablaHijaSeleccionada As Integer
    ''' <summary>
    ''' Shared scratch table that nearly every method reassigns; subclasses such as GenerarFacturas
    ''' also write to it, so its contents reflect only the latest call.
    ''' </summary>
    Protected DtDatos As New DataTable
    ''' <summary>
    ''' Set as a side effect of ObtenerInformacionDestinatarioFactura; true only after a matching
    ''' row with a non-null IDRESDESTFACTURA was found.
    ''' </summary>
    Public TieneDestinatarioFactura As Boolean = False
    ''' <summary>
    ''' Reset to False and then set by comprobarEstadoFacturaSeleccionado; True only when the user
    ''' agreed to move the invoice to state 1.
    ''' </summary>
    Public DecisionEstadoFactura As Boolean
    Public Sub New()
        Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Public Sub New(ByVal pidFaVenta As Integer, ByVal pidFaVentaLin As Integer)
        Try
            idTablaSeleccionada = pidFaVenta
            idTablaHijaSeleccionada = pidFaVentaLin
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' The value column is built from the table name, so for "TipBanco" the combo gets ValueMember
    ''' "IDTipBanco" and every row of TipBanco; the table must have a column named ID plus its own
    ''' name.
    ''' </summary>
    Public Sub CargarCombo(ByVal pNombreTabla As String, ByVal pNameCombo As CLPComboBox.ComboBoxEx, ByVal pDisplayMenber As String)
        Try
            pNameCombo.ValueMember = "ID" & pNombreTabla
            pNameCombo.DisplayMember = pDisplayMenber
            pNameCombo.DataSource = NGSQL.EjecutarSelect("SELECT * FROM " & pNombreTabla)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' The argument is matched against RESDESTFACTURA.idResidente, and only the active row is
    ''' wanted; the three LEFT JOINs keep the recipient even when its payment day, payment terms or
    ''' province is missing.
    ''' </summary>
    Public Function ObtenerInformacionDestinatarioFactura(ByVal pidResDestFactura As Integer) As DataTable
        Dim dtResult As New DataTable

        Try
            dtResult = NGSQL.EjecutarSelect("SELECT           RESDESTFACTURA.DIRECCION, RESDESTFACTURA.POBLACION,       TIPPROVINCIA.DESTIPPROVINCIA, RESDESTFACTURA.CP,       RESDESTFACTURA.IDTIPFORMAPAGO,       RESDESTFACTURA.IDCNPAGO, CNPAGO.DESCRIPCION,       CNPAGO.DTOPRONTOPAGO, CNPAGO.RECARGOFINANCIERO,      RESDESTFACTURA.IDTIPDIAPAGO,TIPDIAPAGO.DESTIPDIAPAGO,      RESDESTFACTURA.IDRESIDENTE,RESDESTFACTURA.IDRESDESTFACTURA,      RESDESTFACTURA.NOMBRE FROM               RESDESTFACTURA       LEFT OUTER JOIN TipDiaPago ON ResDestFactura.idTipDiaPago = TipDiaPago.idTipDiaPago      LEFT OUTER JOIN CNPAGO ON RESDESTFACTURA.IDCNPAGO = CNPAGO.IDCNPAGO       LEFT OUTER JOIN TIPPROVINCIA ON RESDESTFACTURA.IDTIPPROVINCIA = TIPPROVINCIA.IDTIPPROVINCIA WHERE          (RESDESTFACTURA.idResidente = " & pidResDestFactura.ToString & ") AND     (ACTIVO = 1)")

            If dtResult.Rows.Count > 0 Then
                ' Only the first row is examined; when its IDRESDESTFACTURA is null no Return
                ' runs, the function returns Nothing and TieneDestinatarioFactura keeps its
                ' previous value.
                If dtResult.Rows(0)("IDRESDESTFACTURA") Is DBNull.Value = True Then

                Else
                    TieneDestinatarioFactura = True
                    Return dtResult
                End If
            Else
                TieneDestinatarioFactura = False
                ' The fourteen values fill the fourteen selected columns by position, so
                ' IDRESIDENTE and IDRESDESTFACTURA become -1 and the text columns become empty,
                ' letting callers tell a placeholder from a real recipient.
                dtResult.Rows.Add("", "", "", "", 0, 0, "", 0, 0, 0, "", -1, -1, "")
                Return dtResult
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerInformacionDestinatarioFactura", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Chooses the source table from the enum: Material reads MatAnexo by idMaterial and
    ''' CntFacturable reads CntFacturable by idCntFacturable; any other value falls out of the
    ''' Select and the function returns Nothing.
    ''' </summary>
    Public Function ObtenerInformacionConceptoLinea(ByVal pTipInformacionLinea As InformacionLinea, ByVal pidConcepto As Integer) As DataTable
        Try
            Select Case pTipInformacionLinea
                Case InformacionLinea.Material
                    Return NGSQL.EjecutarSelect(" SELECT * FROM MatAnexo " & _
                                                " WHERE (idMaterial = " & pidConcepto & ")")
                Case InformacionLinea.CntFacturable
                    Return NGSQL.EjecutarSelect(" SELECT * FROM CntFacturable " & _
                                                " WHERE (idCntFacturable = " & pidConcepto & ")")


            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerInformacionConceptoLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Maps the table name to its account column and id, so ("MatAnexo", 7) runs SELECT
    ''' ISNULL(CuentaContableVenta,'-') FROM MatAnexo WHERE idMaterial = 7; only these two table
    ''' names are mapped.
    ''' </summary>
    Public Function ObternerCuentasContables(ByVal pidCaso As Integer, ByVal pNameTablHijaCuentaContable As String) As String
        Dim pMensaje As String
        Dim pIDCuentaContable As String
        Dim pNameIDFicha As String
        Try
            If pNameTablHijaCuentaContable = "MatAnexo" Then
                pIDCuentaContable = "CuentaContableVenta"
                pNameIDFicha = "Material"
            End If
            If pNameTablHijaCuentaContable = "CntFacturable" Then
                pIDCuentaContable = "CuentaContable"
                pNameIDFicha = "CntFacturable"
            End If

            ' ISNULL turns a missing account into "-", so a found row always yields text and the
            ' DBNull branch below is not reached for that reason.
            DtDatos = NGSQL.EjecutarSelect(" SELECT ISNULL(" & pIDCuentaContable & ",'-') AS CuentaContable " & _
                                           " FROM " & pNameTablHijaCuentaContable & " WHERE id" & pNameIDFicha & " =" & pidCaso)

            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)(0) Is DBNull.Value = True Then

                Else
                    pMensaje = DtDatos.Rows(0)(0).ToString
                End If
            Else
                ' No matching record also yields "-", so callers see the same marker for a missing
                ' record and for a record without an account.
                DtDatos.Rows.Add("-")
                pMensaje = DtDatos.Rows(0)(0).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObternerCuentasContables", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return pMensaje
    End Function
    ''' <summary>
    ''' Returns description, financial surcharge and prompt-payment discount in that column order;
    ''' callers read them by position, matching the placeholder ("", 0, 0).
    ''' </summary>
    Public Function ObtenerInformacionCondicionPago(ByVal pidCnPago As Integer) As DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT descripcion,recargofinanciero,dtoprontopago " & _
                                           " FROM cnpago " & _
                                           " WHERE (idcnpago = " & pidCnPago.ToString & ")")

            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)(0) Is DBNull.Value = True Then

                Else
                    Return DtDatos
                End If
            Else
                DtDatos.Rows.Add("", 0, 0)
                Return DtDatos
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerInformacionCondicionPago", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Colours the check box from FAVENTA.Contabilizado for the invoice given to the constructor;
    ''' if no row exists, Rows(0) throws and the catch shows the message instead.
    ''' </summary>
    Public Sub ObtenerDiseñoCheckContabilizado(ByVal oCheck As CLPCheckBox.CheckBoxEx)
        Try
            DtDatos = NGSQL.EjecutarSelect("SELECT Contabilizado FROM FAVENTA WHERE (IDFAVENTA = " & idTablaSeleccionada & ")")

            ' The two Ifs together cover both Boolean values; a DBNull value makes CBool throw,
            ' which ends up in the catch.
            If CBool(DtDatos.Rows(0)("Contabilizado")) = True Then
                With oCheck
                    .Checked = True
                    .Text = "CONTABILIZADA"
                    .BackColor = Color.Red
                    .ForeColor = Color.White
                End With
            End If

            If CBool(DtDatos.Rows(0)("Contabilizado")) = False Then
                With oCheck
                    .Checked = False
                    .Text = "Sin Contabilizar"
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black
                End With
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerDiseñoCheckContabilizadp", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' DtDatos is replaced with a new table first. The four values are added by position into
    ''' these new columns.
    ''' </summary>
    Public Function CalcularDatosLinea(ByVal pCantidad As Double, ByVal pPrecio As Double, ByVal pDescPorc As Double, ByVal pIvaPorc As Double) As DataTable
        Try
            Dim colSubTotal As New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
            colSubTotal.DefaultValue = 1
            colSubTotal.Caption = "SUBTOTAL"

            Dim colDesEur As New DataColumn("DESEUR", System.Type.GetType("System.String"))
            colDesEur.DefaultValue = 1
            colDesEur.Caption = "DESEUR"

            Dim coliVAeUROS As New DataColumn("IVAEUROS", System.Type.GetType("System.String"))
            coliVAeUROS.DefaultValue = 1
            coliVAeUROS.Caption = "IVAEUROS"

            Dim colTotal As New DataColumn("TOTAL", System.Type.GetType("System.String"))
            colTotal.DefaultValue = 1
            colTotal.Caption = "TOTAL"

            DtDatos = New DataTable
            With DtDatos.Columns
                .Add(colSubTotal)
                .Add(colDesEur)
                .Add(coliVAeUROS)
                .Add(colTotal)
            End With

            Dim pSUM As Double
            Dim pDesc As Double
            Dim pIvaEur As Double
            Dim pTotal As Double

            ' Nothing is rounded during the calculation; rounding to two decimals happens only
            ' when the values are turned into strings.
            pSUM = pCantidad * pPrecio
            pDesc = pSUM * pDescPorc / 100
            ' IVA is taken on the amount after discount. For example, 2 × 10.00 with 10% discount
            ' and 21% IVA gives SUBTOTAL 20.00, DESEUR 2.00, IVAEUROS 3.78 and TOTAL 21.78.
            pIvaEur = (pSUM - pDesc) * pIvaPorc / 100
            pTotal = pSUM - pDesc + pIvaEur

            ' The format string uses the current culture's separators, so these columns hold
            ' display text, and callers needing numbers must parse them with the same culture.
            DtDatos.Rows.Add(pSUM.ToString("#,##0.00"), _
                             pDesc.ToString("#,##0.00"), _
                             pIvaEur.ToString("#,##0.00"), _
                             pTotal.ToString("#,##0.00"))

            Return DtDatos
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Works as a chain: discount from the subtotal, taxable base, equivalence surcharge on the
    ''' base, then financial surcharge on base plus equivalence. For 100 with 10%, 5.2% and 2% it
    ''' gives discount 10, base 90, equivalence 4.68, financial 1.89 and total 96.57.
    ''' </summary>
    Public Function CalculoDatosCabecera(ByVal pSubTotal As Double, ByVal pDesPor As Double, ByVal pREPor As Double, ByVal pRFPor As Double) As DataTable
        Try
            Dim colSubtotal As New DataColumn("SUBTOTAL", System.Type.GetType("System.String"))
            colSubtotal.DefaultValue = 1
            colSubtotal.Caption = "SUBTOTAL"

            Dim coDesEur As New DataColumn("DESEUR", System.Type.GetType("System.String"))
            coDesEur.DefaultValue = 1
            coDesEur.Caption = "DESEUR"

            Dim colBasImp As New DataColumn("BASIMP", System.Type.GetType("System.String"))
            colBasImp.DefaultValue = 1
            colBasImp.Caption = "BASIMP"

            Dim colRequi As New DataColumn("REQUI", System.Type.GetType("System.String"))
            colRequi.DefaultValue = 1
            colRequi.Caption = "REQUI"

            Dim colRefinan As New DataColumn("REFINAN", System.Type.GetType("System.String"))
            colRefinan.DefaultValue = 1
            colRefinan.Caption = "REFINAN"

            Dim colTotalCa As New DataColumn("TOTALCAB", System.Type.GetType("System.String"))
            colTotalCa.DefaultValue = 1
            colTotalCa.Caption = "TOTALCAB"

            ' Adding by name creates String columns. Rows.Add below fills them positionally in
            ' this order, so DtDatos is replaced with a new table first.
            DtDatos = New DataTable
            With DtDatos.Columns
                .Add("SUBTOTAL")
                .Add("DESEUR")
                .Add("BASIMP")
                .Add("REQUI")
                .Add("REFINAN")
                .Add("TOTALCAB")
            End With

            Dim pTOTALFINAL As Double
            Dim pDESCEUR As Double
            Dim pBASIMP As Double
            Dim pREQUI As Double
            Dim pREFINAN As Double
            Dim pTOTALCAB As Double
            pDESCEUR = pSubTotal * (pDesPor / 100)
            pBASIMP = pSubTotal - pDESCEUR
            pREQUI = pBASIMP * (pREPor / 100)
            pREFINAN = pBASIMP + pREQUI
            pTOTALCAB = pREFINAN * (pRFPor / 100)
            pTOTALFINAL = pREFINAN + pTOTALCAB

            ' Values go in by position, so the REFINAN column receives the financial surcharge
            ' amount and TOTALCAB receives the final total, while base plus equivalence is not
            ' stored.
            DtDatos.Rows.Add(pSubTotal.ToString("#,##0.00"), _
                             pDESCEUR.ToString("#,##0.00"), _
                             pBASIMP.ToString("#,##0.00"), _
                             pREQUI.ToString("#,##0.00"), _
                             pTOTALCAB.ToString("#,##0.00"), _
                             pTOTALFINAL.ToString("#,##0.00"))
            Return DtDatos
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Sums the Total column of the related table for one parent row, for example ("FaVenta",
    ''' "FaVentaLin", 5) groups FaVentaLin by idFaVenta and keeps the group where idFaVenta = 5;
    ''' null totals count as 0.
    ''' </summary>
    Public Function CalcularSubTotalFactura(ByVal pNombreTablaPrincipal As String, ByVal pNombreTablaRel As String, ByVal pidTablaPrincipal As Integer) As Double
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT SUM(isnull(Total,0)) AS SubTotal " & _
                                           " FROM   " & pNombreTablaRel & " " & _
                                           " GROUP BY id" & pNombreTablaPrincipal & " " & _
                                           " HAVING (id" & pNombreTablaPrincipal & " = " & pidTablaPrincipal & ") ")

            If DtDatos.Rows.Count > 0 Then
                ' The Object is converted implicitly to Double; when the parent has no related
                ' rows, no group exists and the function ends returning 0.
                Return DtDatos.Rows(0)(0)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularSubTotalFactura", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' The argument is compared with ResBanco.idResidente, and only the active bank row is wanted;
    ''' the LEFT JOIN keeps a bank row whose TipBanco description is missing.
    ''' </summary>
    Public Function ObtenerBancoResidente(ByVal pidResDestFactura As Integer) As DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT        ResBanco.idTipBanco,       TipBanco.DesTipBanco " & _
                                           " FROM    ResBanco LEFT OUTER JOIN " & _
                                           "   TipBanco ON ResBanco.idTipBanco = TipBanco.idTipBanco " & _
                                           " WHERE    (Activo = 1) AND (idResidente = " & pidResDestFactura & ")")
            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)("idTipBanco") Is DBNull.Value = True Then
                Else
                    Return DtDatos
                End If
            Else
                ' Placeholder of bank id 0 and description " - ", in the same two-column order as
                ' the query.
                DtDatos.Rows.Add(0, " - ")
                Return DtDatos
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerBancoResidente", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Returns the official number and total of one invoice; a null official number in the first
    ''' row makes the function return Nothing.
    ''' </summary>
    Public Function ObtenerInformacionFacturaDeVenta(ByVal pidFaVenta As Integer) As DataTable
        Try
            DtDatos = NGSQL.EjecutarSelect(" SELECT        numoficial,total " & _
                                           " FROM faventa " & _
                                           " WHERE    (idFaVenta = " & pidFaVenta & ")")
            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)(0) Is DBNull.Value = True Then
                Else
                    Return DtDatos
                End If
            Else
                ' Placeholder official number " - " with total 0 when the invoice id does not
                ' exist.
                DtDatos.Rows.Add(" - ", 0)
                Return DtDatos
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NumOficialFaVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Returns the bank description for a configured bank account as text, or " - " when the
    ''' configuration row is not found.
    ''' </summary>
    Public Function ObtenerInformacionCfgBanco(ByVal pidCfgBanco As Integer) As String
        Try
            DtDatos = NGSQL.EjecutarSelect("" & _
                                "SELECT  " & _
                                "	TipBanco.DesTipBanco " & _
                                "FROM  " & _
                                "	CfgBanco LEFT OUTER JOIN " & _
                                "	TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco " & _
                                "WHERE 	CfgBanco.idCfgBanco=" & pidCfgBanco & "")
            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)(0) Is DBNull.Value = True Then
                Else
                    Return DtDatos.Rows(0)(0).ToString
                End If
            Else
                DtDatos.Rows.Add(" - ")
                Return DtDatos.Rows(0)(0).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ObtenerInformacionCfgBanco", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    ''' <summary>
    ''' Only an invoice in state 0 triggers the question; if the user answers Yes the row is updated
    ''' to state 1 at once and DecisionEstadoFactura becomes True, otherwise nothing is written.
    ''' </summary>
    Public Sub comprobarEstadoFacturaSeleccionado(ByVal pidFaVenta As Integer)
        Try
            DecisionEstadoFactura = False

            DtDatos = NGSQL.EjecutarSelect(" SELECT idTipEstadoFaVenta " & _
                                           " FROM FaVenta " & _
                                           " WHERE idFaVenta=" & pidFaVenta.ToString & "")
            If DtDatos.Rows.Count > 0 Then
                If DtDatos.Rows(0)("idTipEstadoFaVenta") Is DBNull.Value = False Then
                    ' The state is compared as text, so only a value whose string form is exactly
                    ' "0" counts as pending.
                    If DtDatos.Rows(0)("idTipEstadoFaVenta").ToString = "0" Then
                        If MessageBox.Show("La Factura que ha seleccionado esta pendiente de generar cobro ¿Deseas cambiar el estado de esa Factura ha generado cobro?", "Comprobar Estado Factura de Venta", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            NGSQL.EjecutarSQL(" UPDATE FaVenta " & _
                                              " SET           idTipEstadoFaVenta = 1 " & _
                                              " WHERE (idFaVenta = " & pidFaVenta & ")")
                            DecisionEstadoFactura = True
                        Else
                            DecisionEstadoFactura = False
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarEstadoFacturaSeleccionado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Public Sub pruebas()
        Try

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Selects which table ObtenerInformacionConceptoLinea reads for a line's concept.
    ''' </summary>
    Public Enum InformacionLinea
        Material
        CntFacturable
    End Enum
End Class
