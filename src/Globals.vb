''' <summary>
''' Holds the RF unit flags and both conversions' working values, shared module-wide.
''' </summary>
Module Globals
    Public Km, Miles, Minutes, Degrees, Other As Boolean
    Public RFUnits, RFMapDistance, RFConversionFactor, RFResult As Double
    Public LSScale, LSMeasuredUnits, LSMapUnits, LSConversionFactor, LSResult As Double

End Module
