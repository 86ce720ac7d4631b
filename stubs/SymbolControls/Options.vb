' Stand-in for the vendor's symbol-control library: the enums and debug data that Form1's designer names.
Namespace SymbolFactoryDotNet
    Public Enum AnimationModeOptions
        FILL
        BAND
    End Enum

    Public Enum BandStyleOptions
        SOLID_FILL
        PERCENT_FILL
    End Enum

    Public Enum CutawayBandStyleOptions
        COLOR
    End Enum

    Public Enum FlipOptions
        FLIP_HORIZONTAL = 1
    End Enum

    <Serializable()> Public Class DebugClass
    End Class
End Namespace
