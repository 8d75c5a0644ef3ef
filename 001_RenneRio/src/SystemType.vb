''' <summary>
''' The clinical systems by the names RcCombo tests ClinicalSystem against.
''' </summary>
Public Enum SystemType
    Vision = 1
    VisionLinux = 2
End Enum
