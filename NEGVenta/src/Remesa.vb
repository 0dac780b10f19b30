Imports NEGGeneral.General

Public Class Remesa
    Inherits General
    Public Function ObtenerNumRemesa() As Integer
        Dim NumRemesa As Integer
        Try
            If ComprobarSiElNumRemesaEsNoNull() Then
                ' Uses the highest numremesa across all invoices: if it is 7, this gives 8.
                NumRemesa = CInt(NGSQL.EjecutarSelect(" SELECT MAX(numremesa) + 1  " & _
                                                " FROM faventa  " & _
                                                " WHERE numremesa is not null  ", tipoAcceso.Normal).Rows(0)(0))
            ElseIf Not ComprobarSiElNumRemesaEsNoNull() Then
                NumRemesa = 1
            End If
            Return NumRemesa
        Catch ex As Exception
            ' The error is passed on to the caller after being shown.
            MessageBox.Show(ex.Message, "ObtenerNumRemesa", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Function

    Public Function ComprobarSiElNumRemesaEsNoNull() As Boolean
        Dim dtNumRemesa As New DataTable
        Try
            dtNumRemesa = NGSQL.EjecutarSelect(" SELECT top 1 numremesa + 1  " & _
                        " FROM faventa  " & _
                        " WHERE numremesa is not null  " & _
                        " ORDER BY idFaVenta DESC ", tipoAcceso.Normal)

            ' With no recorded number no row comes back, so the function returns False.
            If dtNumRemesa.Rows.Count > 0 AndAlso Not dtNumRemesa.Rows(0)(0) Is DBNull.Value Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw
        End Try
    End Function
End Class
