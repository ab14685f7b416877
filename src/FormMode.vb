''' <summary>
''' Integer codes, zero to five, naming which operation a form performs.
''' </summary>
Public Enum FormMode As Integer
    AddNew = 0
    Update = 1
    Delete = 2
    Browse = 3
    Print = 4
    Init = 5
End Enum
