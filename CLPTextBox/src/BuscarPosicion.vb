' Columnas de la entidad de búsqueda que los formularios dan a CbBuscarPosicion con nombre:
' la de la izquierda es el id (0), la de la derecha la descripción (1); -1 es ninguna.

Public Enum BuscarPosicion
    Letra = 0
End Enum

Public Enum Buscar_Posicion
    Izquierda = 0
    Derecha = 1
End Enum

Public Enum PosicionBuscador
    Izquierda = 0
    Derecha = 1
End Enum

Public Enum posicionX
    Inicio = 0
End Enum

Public Enum tbBuscarPosicion
    NoAsignar = -1
End Enum

Public Enum tbPosition
    Left = 0
End Enum

Public Enum PosicionForm
    CentroEcranSplit2 = 0
End Enum
