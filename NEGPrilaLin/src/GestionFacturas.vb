' Computes invoice payment schedules: a due date from an invoice date, a period count, a period
' type and a set of allowed payment days, plus the amount of one installment as a percentage of a
' total and the default bank to charge. Every lookup goes through the shared NegocioFichas object
' as a read-only select on TipPeriodo, TipDiaPago, EmpBanco or CfgBanco. CalcularFechaVencimiento
' first adds the period to get a provisional date, then passes the chosen payment day to
' ComprobarUltimoDiaMes so that it fits the month. Errors are shown in a message box titled with
' the failing method rather than rethrown. RegistroidCabecerasInsertadas builds a comma-separated
' string of header ids owned by the caller.
Option Explicit On


Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class GestionFacturas
    ''' <summary>
    ''' Query helper used by every lookup in this class; each call returns a DataTable.
    ''' </summary>
    Private NegocioFichas As New NEGFichas.General
    ''' <summary>
    ''' SQL text buffer that CalcularFechaVencimiento overwrites before each query, while
    ''' BancoPropio uses its own local of the same name.
    ''' </summary>
    Private cadenaSQL As String

    ''' <summary>
    ''' Calcula la fecha de vencimiento dependiendo de la fecha de presentación, condiciones de pago
    ''' </summary>
    ''' <param name="pFechafactura"></param>
    ''' <param name="pPeriodo"></param>
    ''' <param name="pidTipPeriodo"></param>
    ''' <param name="pidTipDiaPago"></param>
    ''' <returns>devuelve una variable de tipo Date</returns>
    ''' <remarks></remarks>
    Protected Function CalcularFechaVencimiento(ByVal pFechafactura As Date, ByVal pPeriodo As Double, ByVal pidTipPeriodo As Integer, ByVal pidTipDiaPago As Integer) As Date
        Dim fechapago As Date
        Dim TipPriodo As New DataTable
        Dim TipDiaPago As New DataTable
        Dim Dia As Integer
        Dim conversionDias As Integer
        Dim Mes As Integer
        Dim fechaprevista As Date = Nothing


        Try
            'se localiza como se convierte esa fecha para obtener la fechaprevista
            cadenaSQL = "SELECT ConversionDias, Codigo FROM TipPeriodo WHERE (idTipPeriodo = " & pidTipPeriodo & ")"
            TipPriodo = NegocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.lectura)

            conversionDias = TipPriodo.Rows(0).Item(0)
            ' The period code picks the date unit to add; a code not listed here leaves
            ' fechaprevista at the default Date value.
            Select Case TipPriodo.Rows(0).Item("Codigo").ToString.ToUpper
                Case "D"
                    'se simula que es el dia porque ahora conversion dias tiene que ser 1 dia
                    fechaprevista = DateAdd(DateInterval.Day, pPeriodo, pFechafactura)
                Case "S"
                    fechaprevista = DateAdd(DateInterval.WeekOfYear, pPeriodo, pFechafactura)
                Case "M"
                    fechaprevista = DateAdd(DateInterval.Month, pPeriodo, pFechafactura)
                Case "Y"
                    fechaprevista = DateAdd(DateInterval.Year, pPeriodo, pFechafactura)
                Case "Q"
                    ' Code Q counts two weeks per period, so a pPeriodo of 3 adds six weeks.
                    fechaprevista = DateAdd(DateInterval.WeekOfYear, pPeriodo * 2, pFechafactura)
                Case "T"
                    fechaprevista = DateAdd(DateInterval.Quarter, pPeriodo, pFechafactura)
            End Select
            '''''''''''''''''''''''''comprobacion de la fecha prevista contra la fecha de pago'''''''''''''''''''''''''''
            'se comprueba que la fecha prevista del vencimiento coincide con los dias de pago
            'condiciones de pago 
            cadenaSQL = "SELECT Dia1, Dia2, Dia3 FROM TipDiaPago WHERE (idTipDiaPago = " & pidTipDiaPago & ")"
            TipDiaPago = NegocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.lectura)


            Dia = fechaprevista.Day
            Mes = fechaprevista.Month

            'si los dia de vencimiento son 0 ,quiere decir que se pagan el dia que toque el vencimiento
            'siempre 
            If ((TipDiaPago.Rows(0).Item("Dia1") = 0 And TipDiaPago.Rows(0).Item("Dia2") = 0) And TipDiaPago.Rows(0).Item("Dia3") = 0) Then
                fechapago = New Date(fechaprevista.Year, fechaprevista.Month, Dia)
            Else

                ' The slots are tested in the order Dia1, Dia2, Dia3, so they must be ascending
                ' for the first slot on or after the provisional day to be chosen. For example,
                ' provisional day 9 with slots 5, 20 and 0 fails 9 <= 5, matches 9 <= 20, and pays
                ' on the 20th of the same month.
                Select Case Dia
                    Case Is <= TipDiaPago.Rows(0).Item("Dia1")
                        Dia = ComprobarUltimoDiaMes(TipDiaPago.Rows(0).Item("Dia1"), fechaprevista)
                        fechapago = New Date(fechaprevista.Year, fechaprevista.Month, Dia)
                    Case Is <= TipDiaPago.Rows(0).Item("Dia2")
                        Dia = ComprobarUltimoDiaMes(TipDiaPago.Rows(0).Item("Dia2"), fechaprevista)
                        fechapago = New Date(fechaprevista.Year, fechaprevista.Month, Dia)
                    Case Is <= TipDiaPago.Rows(0).Item("Dia3")
                        Dia = ComprobarUltimoDiaMes(TipDiaPago.Rows(0).Item("Dia3"), fechaprevista)
                        fechapago = New Date(fechaprevista.Year, fechaprevista.Month, Dia)
                    ' A provisional day past every slot rolls to Dia1 of the following month, or
                    ' to the 1st if Dia1 is zero. With slots 5, 20 and 0, provisional day 25 pays
                    ' on the 5th of the next month.
                    Case Else
                        'si dia es 0 lo ponemos a 1
                        If TipDiaPago.Rows(0).Item("Dia1") = 0 Then
                            Dia = 1
                        Else
                            Dia = TipDiaPago.Rows(0).Item("Dia1")
                        End If
                        fechapago = New Date(fechaprevista.Year, fechaprevista.Month, Dia)
                        fechapago = fechapago.AddMonths(1)
                End Select
            End If

            Return fechapago

        Catch ex As Exception
            ' On any exception the message is shown and the function ends without a Return, so the
            ' caller receives the default Date value.
            MessageBox.Show(ex.Message, "CalcularFechaVencimiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Clamps a payment day to the last day of the provisional date's month. For example, day 31 in
    ''' a 28-day February gives 28, while day 15 stays 15.
    ''' </summary>
    Private Function ComprobarUltimoDiaMes(ByVal pdiaPago As Integer, ByVal pfechaPrevista As Date) As Integer
        Dim dia As Integer
        Try
            If pdiaPago > DateTime.DaysInMonth(pfechaPrevista.Year, pfechaPrevista.Month) Then
                dia = DateTime.DaysInMonth(pfechaPrevista.Year, pfechaPrevista.Month)
            Else
                dia = pdiaPago
            End If
            Return dia

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ComprobarUltimoDiaMes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Calcula el importe que se va a cobrar 
    ''' </summary>
    ''' <param name="pImporte"></param>
    ''' <param name="pPorcenPeriodo"></param>
    ''' <returns>devuelve una variable de tipo Double</returns>
    ''' <remarks></remarks>
    Protected Function CalcularImportePago(ByVal pImporte As Double, ByVal pPorcenPeriodo As Double) As Double
        Try
            ' The percentage is on a 0 to 100 scale, so an amount of 1200 at 25 gives 300.
            Dim importepago As Double = (pImporte * pPorcenPeriodo) / 100
            Return importepago

        Catch ex As Exception
            ' After the message the function returns the default value 0.
            MessageBox.Show(ex.Message, "CalcularImportePago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function



    ''' <summary>
    ''' Returns the id of the default bank: the EmpBanco row marked Predeterminado when that table
    ''' exists and has one, otherwise the default CfgBanco row, otherwise 0.
    ''' </summary>
    Protected Function BancoPropio() As Integer
        Dim idEmpbanco As Integer
        Dim idbanco As New DataTable
        Dim dtEmpBanco As New DataTable
        Dim cadenaSQL As String

        Try
            'buscamos si existe la tabla empbanco
            dtEmpBanco = NegocioFichas.EjecutarSelect("SELECT     * FROM sysobjects WHERE (name = N'empbanco') ", NEGGeneral.General.tipoAcceso.lectura)
            If dtEmpBanco.Rows.Count > 0 Then
                'Cuando exista tabla empresas y banco
                cadenaSQL = "SELECT IdEmpBanco FROM EmpBanco WHERE Predeterminado=1 "
                idbanco = NegocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.lectura)
                If idbanco.Rows.Count > 0 Then
                    ' Only the first row is used if several are marked as default.
                    idEmpbanco = idbanco.Rows(0).Item("IdEmpBanco")
                Else
                    'buscamos en banco
                    cadenaSQL = "SELECT idCfgBanco FROM  CfgBanco WHERE Predeterminado = 1"
                    idbanco = NegocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.lectura)
                    If idbanco.Rows.Count > 0 Then
                        idEmpbanco = idbanco.Rows(0).Item("idCfgBanco")
                    Else
                        idEmpbanco = 0
                    End If
                End If
            Else
                'buscamos en banco
                cadenaSQL = "SELECT idCfgBanco FROM  CfgBanco WHERE Predeterminado = 1"
                idbanco = NegocioFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.lectura)
                If idbanco.Rows.Count > 0 Then
                    idEmpbanco = idbanco.Rows(0).Item("idCfgBanco")
                Else
                    idEmpbanco = 0
                End If
            End If

            Return idEmpbanco

        Catch sqlError As SqlClient.SqlException
            MessageBox.Show(sqlError.Message, "BancoPropio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Appends one id and a trailing comma to the caller's string through ByRef. For example, calls
    ''' on an empty string with 7 and then 12 produce "7,12,".
    ''' </summary>
    Protected Sub RegistroidCabecerasInsertadas(ByVal pidCabOri As Integer, ByRef pcadenaidCabeceras As String)
        pcadenaidCabeceras = pcadenaidCabeceras & pidCabOri.ToString & ","
    End Sub

End Class
