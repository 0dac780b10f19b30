Imports NEGGeneral.General

Public Class Remesa
    Inherits General
    Public Function ObtenerNumRemesa() As Integer
        Dim NumRemesa As Integer
        Try
            If ComprobarSiElNumRemesaEsNoNull() Then
                ' Uses the latest invoice by idFaVenta, not the highest numremesa: if it holds 7,
                ' this gives 8.
                NumRemesa = CInt(NGSQL.EjecutarSelect(" SELECT top 1 numremesa + 1  " & _
                                                " FROM faventa  " & _
                                                " WHERE numremesa is not null  " & _
                                                " ORDER BY idFaVenta DESC ", tipoAcceso.Normal).Rows(0)(0))
            ElseIf Not ComprobarSiElNumRemesaEsNoNull() Then
                NumRemesa = 1
            End If
            Return NumRemesa
        Catch ex As Exception
            ' The caller then gets 0, as no Return follows.
            MessageBox.Show(ex.Message, "ObtenerNumRemesa", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Public Function ComprobarSiElNumRemesaEsNoNull() As Boolean
        Dim dtNumRemesa As New DataTable
        Try
            dtNumRemesa = NGSQL.EjecutarSelect(" SELECT top 1 numremesa + 1  " & _
                        " FROM faventa  " & _
                        " WHERE numremesa is not null  " & _
                        " ORDER BY idFaVenta DESC ", tipoAcceso.Normal)

            ' With no recorded number no row comes back, so Rows(0) throws and the catch returns
            ' False.
            If Not dtNumRemesa.Rows(0)(0) Is DBNull.Value Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
