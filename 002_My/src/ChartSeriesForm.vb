' Declares ChartSeriesForm with a Double array bts, which stays Nothing until assigned, and a
' Double pts.
Imports ACadSharp
Imports ACadSharp.Entities
Imports ACadSharp.IO

Imports Microsoft.VisualBasic.Logging
Imports WELVATRO.globals

Public Class ChartSeriesForm
    Private bts() As Double
    Dim pts As Double
End Class
