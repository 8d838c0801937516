''' <summary>
''' An empty public class declaration that defines no fields, properties or methods here.
''' </summary>
Public Class MainForm10

End Class
