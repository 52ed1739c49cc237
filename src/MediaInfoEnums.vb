''' <summary>
''' Three unsigned enumerations number kinds, options and stream kinds from zero, each ending in a
''' Max member equal to its count of values.
''' </summary>
Public Enum InfoKind As UInteger
    Name = 0
    Text = 1
    Measure = 2
    Options = 3
    NameText = 4
    MeasureText = 5
    Info = 6
    HowTo = 7
    Max = 8
End Enum

Public Enum InfoOptions As UInteger
    ShowInInform = 0
    Reserved = 1
    ShowInSupported = 2
    TypeOfValue = 3
    Max = 4
End Enum

Public Enum StreamKind As UInteger
    General = 0
    Visual = 1
    Audio = 2
    Text = 3
    Chapters = 4
    Image = 5
    Menu = 6
    Max = 7
End Enum
