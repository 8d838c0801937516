' Declares ViewerWindow's controls, all Friend WithEvents: the Helix SharpDX viewport, a time bar
' with previous, play and next buttons, a max check box, label, slider and image, and camera
' movement and rotation speed sliders with labels. It also declares a bottom bar with its button
' panel, a flow-direction check box and an attribution border with text. WithEvents lets Handles
' clauses in other parts of the class bind to their events.
Partial Public Class ViewerWindow

    Friend WithEvents Viewport3D As HelixToolkit.Wpf.SharpDX.Viewport3DX
    Friend WithEvents TimeBar As System.Windows.Controls.DockPanel
    Friend WithEvents PrevButton As System.Windows.Controls.Button
    Friend WithEvents PlayButton As System.Windows.Controls.Button
    Friend WithEvents NextButton As System.Windows.Controls.Button
    Friend WithEvents MaxCheck As System.Windows.Controls.CheckBox
    Friend WithEvents WSELabel As System.Windows.Controls.Label
    Friend WithEvents TimeSlider As System.Windows.Controls.Slider
    Friend WithEvents STEImage As System.Windows.Controls.Image
    Friend WithEvents CameraMovementSpeedSlider As System.Windows.Controls.Slider
    Friend WithEvents CameraRotationSpeedSlider As System.Windows.Controls.Slider
    Friend WithEvents CameraMovementSpeedLabel As System.Windows.Controls.Label
    Friend WithEvents CameraRotationSpeedLabel As System.Windows.Controls.Label
    Friend WithEvents BottomBar As System.Windows.Controls.DockPanel
    Friend WithEvents BottomButtons As System.Windows.Controls.StackPanel
    Friend WithEvents FlowDirectionButton As System.Windows.Controls.CheckBox
    Friend WithEvents AttributionBorder As System.Windows.Controls.Border
    Friend WithEvents AttributionText As System.Windows.Controls.TextBlock

End Class
