Namespace Controls

    ''' <summary>
    ''' The group a control belongs to; ClearControlsValue(group) clears only the controls of that
    ''' group. Designers also assign it as CType(n, Short), so the values are Short.
    ''' </summary>
    Public Enum GroupKey As Short
        None = 0
        Primary
        Normal
        Kensaku
        Create
        Text
        ユーザー1
        [Default]
        A
        Manual
        Keep
        Group0
        Group01
        Group1
        Group2
        Gruop0
        Gr00
        Empty
        Key0
        Common
        Custom1
    End Enum

End Namespace
