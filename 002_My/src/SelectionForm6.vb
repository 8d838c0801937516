' Declares one private array of ComboBox controls for this partial class.
Partial Public Class SelectionForm6
#Region "DIM"
    ''' <summary>
    ''' Declared without a size, so it holds Nothing until assigned.
    ''' </summary>
    Private Combos() As ComboBox
#End Region

End Class
