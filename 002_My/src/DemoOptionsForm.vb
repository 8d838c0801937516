''' <summary>
''' Declares the form's single field, a ShapeElement reachable from anywhere in the assembly.
''' </summary>
Public Class DemoOptionsForm
    Friend _materialOptions As ModelBuilder.ShapeElement
End Class
