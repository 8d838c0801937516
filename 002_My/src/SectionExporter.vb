' Declares the data shapes used when exporting a section. These are bundles of upper and lower
' size lists, and a box or pipe section with its width, height and thickness. There is also an
' ExportContext that gathers the reach, stations, inlet and outlet meshes with their bundles,
' hydraulic values, and the StreamWriter that receives output.
Imports System.IO

Friend Module SectionExporter
    ''' <summary>
    ''' Copying this Structure copies only the two list references, so the copies share the same
    ''' list contents.
    ''' </summary>
    Public Structure SectionBundle
        Public Upper As List(Of GeometryStructs.SizeInfo)
        Public Lower As List(Of GeometryStructs.SizeInfo)
    End Structure

    Public Class SectionGeometry
        Public Kind As SectionGeometry.SectionKind
        Public Width As Double
        Public Height As Double
        Public Thickness As Double

        Public Enum SectionKind As Integer
            Box = 0
            Pipe = 1
        End Enum
    End Class

    ''' <summary>
    ''' Copying the context duplicates its numeric fields, but the Section object and the Writer
    ''' remain shared between the copies.
    ''' </summary>
    Public Structure ExportContext
        Public Reach As GeometryStructs.PolyFace
        Public Section As SectionGeometry
        Public StartStation As Double
        Public EndStation As Double
        Public Inlet As GeometryStructs.TinMesh
        Public InletSections As SectionBundle
        Public InletDepth As Double
        Public Outlet As GeometryStructs.TinMesh
        Public OutletSections As SectionBundle
        Public Writer As StreamWriter
        Public Elevation As Double
        Public Slope As Double
        Public Label As String
        Public Discharge As Double
        Public Velocity As Double
        Public Area As Double
        Public Index As Integer
    End Structure
End Module
