Namespace Controls

    ''' <summary>
    ''' State of a ToggleButton. The screens name the two states in many ways (OFF/ToggledOff/IsOff,
    ''' ON/IsOn/Pressed ...); every name is one of the two.
    ''' </summary>
    Public Enum ToggleState
        [Off] = 0
        ToggledOff = [Off]
        IsOff = [Off]
        Normal = [Off]
        Unselected = [Off]
        No = [Off]
        None = [Off]
        Disable = [Off]
        InputDisabled = [Off]
        ButtonCancel = [Off]
        Key0 = [Off]
        [On] = 1
        IsOn = [On]
        ON1 = [On]
        ON2 = [On]
        Pressed = [On]
        Selected = [On]
        Y = [On]
        Enable = [On]
        InputEnabled = [On]
        CheckboxChecked = [On]
    End Enum

End Namespace
