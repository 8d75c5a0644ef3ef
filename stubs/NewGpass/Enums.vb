' Stand-in for the GPASS host's COM library NewGpass: its enumerations (Vision.vb and the data file use
' them by name).

Namespace NewGpass

    Public Enum EnumSex
        Unknown = 0
        Male = 1
        Female = 2
    End Enum

    Public Enum EnumServiceCode
        Unknown = 0
        Registered = 1
        Temporary_Resident = 2
        Denovo_Temporary_Resident = 3
        GMS_Restriction = 4
        Patient_Choice = 5
        Non_Gms = 6
    End Enum

    Public Enum EnumMaritalStatus
        Unknown = 0
        [Single] = 1
        Married = 2
        Separated = 3
        Divorced = 4
        Widowed = 5
    End Enum

    Public Enum EnumAcceptanceType
        Unknown = 0
        NewRegistration = 1
        Transfer = 2
        TemporaryResident = 3
    End Enum

    Public Enum EnumEncounterType
        Unknown = 0
        Surgery = 1
        HomeVisit = 2
        Telephone = 3
        Administration = 4
    End Enum

End Namespace
