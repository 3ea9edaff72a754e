''' <summary>
''' Enumerations for customer categories, mail account kinds and application license status;
''' Undefined is zero, eCustomerType's default value.
''' </summary>
Public Enum eCustomerType
    Customer = 1
    Gestoria = 2
    Taller = 3
    PuntDescarrega = 4
    Distribuidor = 5
    Undefined = 0
End Enum

Public Enum eMailAccountType
    [Nothing]
    Fixe
    Variable
End Enum

Public Enum eStatusAppEnum
    LicenseNotFound
    DeactivatedByServer
    Active
    AboutToExpire
    Expired
End Enum
