''' <summary>
''' Marks a buffer that collects mesh cells and their coordinates, as SeriesBuffer does.
''' </summary>
Friend Interface IMeshWriter
End Interface
