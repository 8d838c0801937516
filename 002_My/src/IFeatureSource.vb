''' <summary>
''' Friend interface that exposes one read-only ExportSettings catalog property.
''' </summary>
Friend Interface IFeatureSource
    ReadOnly Property Catalog As ExportSettings
End Interface
