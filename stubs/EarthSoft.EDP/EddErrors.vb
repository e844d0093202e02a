' Stand-in for the host library (EarthSoft.EDP): the error codes that the handler uses.
Public Enum EddErrors
    ERR01
    ERR02
    ERR67
    ERR70
End Enum
