Imports CLPTextBox
Imports CLPComboBox
Imports CLPLabel
Imports CLPDateTimePicker
Imports Microsoft.VisualBasic.PowerPacks
Imports CLPCheckBox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'Requerido por el Diseñador de Windows Forms

#Region ""
#End Region
End Class
