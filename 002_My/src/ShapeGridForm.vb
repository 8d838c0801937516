''' <summary>
''' Declares the class name and adds no fields, methods or other members here.
''' </summary>
Public Class ShapeGridForm
End Class
