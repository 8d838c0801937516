''' <summary>
''' Two-valued choice between Cell (0) and Corner (1) positions on a grid.
''' </summary>
Public Enum GridPosition

    Cell

    Corner

End Enum
