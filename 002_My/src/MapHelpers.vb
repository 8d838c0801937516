' Groups a private line-data holder and a scene layer pairing a shapefile with a line model.
Imports HelixToolkit.Wpf.SharpDX

Public Module MapHelpers
    Private NotInheritable Class LineData
        Public Lines As HelixToolkit.SharpDX.LineGeometry3D

        Public FirstValue As Double
        Public SecondValue As Double
    End Class

    Public Class ModelLayer
        Inherits SceneEditorForm.SceneLayer

        Public Shapes As MapWinGIS.Shapefile
        Public LineModel As LineGeometryModel3D
        ''' <summary>
        ''' Returns LineModel itself, so Element is Nothing until that field is set.
        ''' </summary>
        Public Overrides ReadOnly Property Element As Element3D
            Get
                Return LineModel
            End Get
        End Property

    End Class


End Module
