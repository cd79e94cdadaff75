' Stand-in for the Janus GridEX enums, written for this project.
Namespace Janus.Windows.GridEX
    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum
End Namespace
