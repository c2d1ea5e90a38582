''' <summary>
''' Shared enums of the library. A DataTypes value indexes TextInputbox's list of patterns, so each
''' member stands at its pattern; SingleFloatNotZero and SignedLong lie past the last one and keep
''' RegExCheck as it was.
''' </summary>
Public Class Globals

    Public Enum DataTypes
        [Double] = 0
        UnsignedLong = 1
        SignedInteger = 2
        Int8 = 3
        SignedInteger16 = 4
        UnsignedInt8 = 5
        SingleFloat = 6
        SignedByte = 7
        VelociraptorFileOpen = 8
        VelociraptorFileSave = 9
        DirectoryType = 10
        ObjectType = 11
        SingleFloatNotZero = 12
        SignedLong = 13
    End Enum

    Public Enum ExtendedCheck
        None = 0
        EmptyIsOkay = 1
        FileExistsRequirement = 2
        ParentDirectoryExists = 3
        DirectoryExists = 4
        NotZeroRequirement = 5
        NoZero = NotZeroRequirement
    End Enum

End Class
