' Stand-in for the Reflection1 type library (constants and terminal keys), written for this project
' from the names its callers use; the numbers are this stand-in's own.
Namespace Reflection1

    Public Enum Constants
        reClearAll = 1
        reCursorUnderline = 2
        reColorNormal = 10
        reColorNormalProtected = 11
        reColorNormalUnprotected = 12
        reColorBlue = 13
        reColorYellow = 14
        reAttributeNormal = 20
        reAttributeUnprotected = 21
        reAttributeUnprotectedRight = 22
        reEventControlCodeFrom = 30
        reEventControlCodeTo = 31
        reEventMatchTypeExact = 32
        reEventNotTrigger = 33
        reCursorLocation = 40
        reCursorVisible = 41
        rcVBCommand = 50
    End Enum

    Public Enum TerminalKeys
        rcHpEnterKey = 1
        rcHpF6Key
        rcHpF8Key
        TermKeyF7
        F11
        F12
        Enter
        Attn
        PF1
        Down
        SDown
        TKAuxiliary1
        WORK1
        WORK2
        WORK3
        WORK4
        WORK7
        WORK8
        WORK9
        WORK18
        WORK19
    End Enum

End Namespace

Namespace Interop.Reflection1

    ''' <summary>The name VelveTec imports as its alias Type; nothing uses its members.</summary>
    Public Class Type
    End Class

End Namespace
