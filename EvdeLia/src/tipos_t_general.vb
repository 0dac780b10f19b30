''' <summary>
''' The main window's entry for the lookup tables (optipos_t_general, which MenuMdi.CrearFormularioTabla opens as a
''' plain form): the lookup-table screen (PREFormTablaTipo) on the first Tip table that has a description.
''' </summary>
Public Class tipos_t_general
    Inherits PREFormTablaTipo.FormTablaTipo
End Class
