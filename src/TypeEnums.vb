''' <summary>
''' Codes for database engines, where zero marks an unrecognised one.
''' </summary>
Public Enum DBType
    MSSQL = 1
    Access = 2
    Postgres = 3
    SQLite = 4
    Oracle = 5
    Unknow = 0
End Enum

Public Enum FitsDataType
    Text = 0
    Numeric = 1
    DateTime = 2
    Unknown = 3
End Enum
