' Declares ChartDataForm with no members, bringing ACadSharp types and the project's globals into
' scope.
Imports ACadSharp
Imports ACadSharp.Entities
Imports ACadSharp.IO

Imports Microsoft.VisualBasic.Logging
Imports WELVATRO.globals

Public Class ChartDataForm



End Class
