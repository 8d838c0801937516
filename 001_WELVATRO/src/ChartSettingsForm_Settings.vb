' Holds chart title, axis title and legend texts, their fonts, and an integer settingMode as
' private form state.
Partial Class ChartSettingsForm

    Private settingMode As Integer
    Private chartTitleText As String
    Private xAxisTitleText As String
    Private yAxisTitleText As String
    Private legendText As String
    Private chartTitleFont As Font
    Private axisTitleFont As Font
    Private axisLabelFont As Font
    Private legendFont As Font

End Class
