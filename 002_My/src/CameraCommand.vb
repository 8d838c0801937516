''' <summary>
''' Lists camera movement, look, turn, roll and speed commands as fixed integer codes 0 to 16, with
''' FineControl last.
''' </summary>
Public Enum CameraCommand
    MoveForward = 0
    MoveBackward = 1
    MoveLeft = 2
    MoveRight = 3
    MoveUp = 4
    MoveDown = 5
    LookUp = 6
    LookDown = 7
    TurnLeft = 8
    TurnRight = 9
    RollLeft = 10
    RollRight = 11
    MoveSpeedDown = 12
    MoveSpeedUp = 13
    RotSpeedDown = 14
    RotSpeedUp = 15
    FineControl = 16
End Enum
