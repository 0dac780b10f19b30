''' <summary>
''' Casilla de las fichas: la UICheckBox de Janus (los formularios la tratan como tal y le dan VisualStyle);
''' NEGFichas lee y guarda Checked en la columna que dice su Tag.
''' </summary>
Public Class CheckBoxEx
    Inherits Janus.Windows.EditControls.UICheckBox

End Class
