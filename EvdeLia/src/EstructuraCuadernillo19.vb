' Defines fixed-width text record layouts, one class per record kind, whose fields are
' VB6.FixedLengthString buffers that pad any assigned value with spaces or truncate it to the
' declared width. Six of the classes add up to exactly 162 characters, so concatenating an
' instance's fields in declaration order yields a 162-character line. Each of those six opens with
' the same 16-character key of CODREG, CODDATO, NIF and SUFIJO. The widths fix the positions, so
' resizing, reordering or adding a field shifts every later column. tpInforme follows different
' widths.
Imports Microsoft.VisualBasic.Compatibility

Module EstructuraCuadernillo19

    ''' <summary>
    ''' FEMISION sits at positions 17-22, RAZONSOCIAL at 29-68, and NBANCO and SUCURSAL at 89-96.
    ''' The LIBRE fields only fill gaps but must keep their widths to hold the 162 total
    ''' (16+6+6+40+20+4+4+12+40+14).
    ''' </summary>
    Public Class tpCabeceraPresentador
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public FEMISION As New VB6.FixedLengthString(6)
        Public LIBRE1 As New VB6.FixedLengthString(6)
        Public RAZONSOCIAL As New VB6.FixedLengthString(40)
        Public LIBRE2 As New VB6.FixedLengthString(20)
        Public NBANCO As New VB6.FixedLengthString(4)
        Public SUCURSAL As New VB6.FixedLengthString(4)
        Public LIBRE3 As New VB6.FixedLengthString(12)
        Public LIBRE4 As New VB6.FixedLengthString(40)
        Public LIBRE5 As New VB6.FixedLengthString(14)
    End Class


    ''' <summary>
    ''' Unlike the presenter header, this layout has FCARGO at 23-28 and a full account split into
    ''' NBANCO, SUCURSAL, DC and NCUENTA across positions 69-88, with PROCEDIMIENTO at 97-98.
    ''' </summary>
    Public Class tpCabeceraOrdenante
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public FEMISION As New VB6.FixedLengthString(6)
        Public FCARGO As New VB6.FixedLengthString(6)
        Public RAZONSOCIAL As New VB6.FixedLengthString(40)
        Public NBANCO As New VB6.FixedLengthString(4)
        Public SUCURSAL As New VB6.FixedLengthString(4)
        Public DC As New VB6.FixedLengthString(2)
        Public NCUENTA As New VB6.FixedLengthString(10)
        Public LIBRE1 As New VB6.FixedLengthString(8)
        Public PROCEDIMIENTO As New VB6.FixedLengthString(2)
        Public LIBRE2 As New VB6.FixedLengthString(10)
        Public LIBRE3 As New VB6.FixedLengthString(40)
        Public LIBRE4 As New VB6.FixedLengthString(14)
    End Class


    ''' <summary>
    ''' Each instance is one entry. CODREF is at 17-28 and the client name at 29-68, followed by the
    ''' client account at 69-88, IMPORTE at 89-98 and CAMPOCONCEPTO at 115-154.
    ''' </summary>
    Public Class tpIndividualObliatorio
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public CODREF As New VB6.FixedLengthString(12)
        Public RAZONSOCIAL_CLI As New VB6.FixedLengthString(40)
        Public NBANCO_CLI As New VB6.FixedLengthString(4)
        Public SUCURSAL_CLI As New VB6.FixedLengthString(4)
        Public DC_CLI As New VB6.FixedLengthString(2)
        Public NCUENTA_CLI As New VB6.FixedLengthString(10)
        ''' <summary>
        ''' Only 10 characters are kept, so any formatting or alignment of the amount has to be done
        ''' before assignment.
        ''' </summary>
        Public IMPORTE As New VB6.FixedLengthString(10)
        Public LIBRE1 As New VB6.FixedLengthString(16)
        Public CAMPOCONCEPTO As New VB6.FixedLengthString(40)
        Public LIBRE2 As New VB6.FixedLengthString(8)
    End Class


    ''' <summary>
    ''' The first 68 positions match tpIndividualObliatorio (key, CODREF, client name), followed by
    ''' DIRECCION at 69-108, CIUDAD at 109-143 and CP at 144-148, with Libre padding to 162.
    ''' </summary>
    Public Class tpOpcional
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public CODREF As New VB6.FixedLengthString(12)
        Public RAZONSOCIAL_CLI As New VB6.FixedLengthString(40)
        Public DIRECCION As New VB6.FixedLengthString(40)
        Public CIUDAD As New VB6.FixedLengthString(35)
        Public CP As New VB6.FixedLengthString(5)
        Public Libre As New VB6.FixedLengthString(14)
    End Class

    ''' <summary>
    ''' SUMIMP at 89-98 lines up with IMPORTE in tpIndividualObliatorio. NDOMICILIACIONES (105-114)
    ''' and NREGISTROS (115-124) are 10-character counts.
    ''' </summary>
    Public Class tpTotalOrdenante
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public LIBRE1 As New VB6.FixedLengthString(12)
        Public LIBRE2 As New VB6.FixedLengthString(40)
        Public LIBRE3 As New VB6.FixedLengthString(20)
        Public SUMIMP As New VB6.FixedLengthString(10)
        Public LIBRE4 As New VB6.FixedLengthString(6)
        Public NDOMICILIACIONES As New VB6.FixedLengthString(10)
        Public NREGISTROS As New VB6.FixedLengthString(10)
        Public LIBRE5 As New VB6.FixedLengthString(20)
        Public LIBRE6 As New VB6.FixedLengthString(18)
    End Class

    ''' <summary>
    ''' SUMIMP, NDOMICILIACIONES and NREGISTROS sit at the same positions as in tpTotalOrdenante.
    ''' The 20 positions that LIBRE3 takes there are split here into NORDENANTES (69-72) and LIBRE3
    ''' (73-88).
    ''' </summary>
    Public Class tpTotalGeneral
        Public CODREG As New VB6.FixedLengthString(2)
        Public CODDATO As New VB6.FixedLengthString(2)
        Public NIF As New VB6.FixedLengthString(9)
        Public SUFIJO As New VB6.FixedLengthString(3)
        Public LIBRE1 As New VB6.FixedLengthString(12)
        Public LIBRE2 As New VB6.FixedLengthString(40)
        Public NORDENANTES As New VB6.FixedLengthString(4)
        Public LIBRE3 As New VB6.FixedLengthString(16)
        Public SUMIMP As New VB6.FixedLengthString(10)
        Public LIBRE4 As New VB6.FixedLengthString(6)
        Public NDOMICILIACIONES As New VB6.FixedLengthString(10)
        Public NREGISTROS As New VB6.FixedLengthString(10)
        Public LIBRE5 As New VB6.FixedLengthString(20)
        Public LIBRE6 As New VB6.FixedLengthString(18)
    End Class


    ''' <summary>
    ''' These fields add up to 474 characters rather than 162, and several differ from the matching
    ''' record fields. NBANCO is 27 wide instead of 4. CODREF, RAZONSOCIAL_CLI and NCUENTA_CLI are
    ''' each one wider, so a value copied from a record keeps at least one trailing space.
    ''' </summary>
    Public Class tpInforme
        Public TITULO As New VB6.FixedLengthString(35)
        Public RAZONSOCIAL As New VB6.FixedLengthString(40)
        Public DESCBANCO As New VB6.FixedLengthString(40)
        Public NBANCO As New VB6.FixedLengthString(27)
        Public SUCURSAL As New VB6.FixedLengthString(4)
        Public DC As New VB6.FixedLengthString(2)
        Public NCUENTA As New VB6.FixedLengthString(10)
        Public FEMISION As New VB6.FixedLengthString(22)
        Public FCARGO As New VB6.FixedLengthString(25)
        Public CODREF As New VB6.FixedLengthString(13)
        Public RAZONSOCIAL_CLI As New VB6.FixedLengthString(41)
        Public NBANCO_CLI As New VB6.FixedLengthString(4)
        Public SUCURSAL_CLI As New VB6.FixedLengthString(4)
        Public DC_CLI As New VB6.FixedLengthString(2)
        Public NCUENTA_CLI As New VB6.FixedLengthString(11)
        Public IMPORTE As New VB6.FixedLengthString(10)
        Public TOTAL As New VB6.FixedLengthString(12)
        Public TXT1 As New VB6.FixedLengthString(13)
        Public TXT2 As New VB6.FixedLengthString(41)
        Public TXT3 As New VB6.FixedLengthString(21)
        Public TXT4 As New VB6.FixedLengthString(11)
        Public TXT5 As New VB6.FixedLengthString(13)
        Public TXT6 As New VB6.FixedLengthString(41)
        Public TXT7 As New VB6.FixedLengthString(21)
        Public TXT8 As New VB6.FixedLengthString(11)
    End Class

End Module
