''' <summary>
''' Only shared fields: one process-wide copy of two flags, decimal amounts, an Int16 counter and
''' two timestamps.
''' </summary>
Public Class Killonec
    Public Shared killing As Boolean = False
    Public Shared looting As Boolean = False
    Public Shared damage As Decimal
    Public Shared loot As Decimal = 0.0

    Public Shared hit_kill As Int16 = 0
    Public Shared killstart As DateTime
    Public Shared kill_looted As DateTime
    Public Shared killcostrun As Decimal
End Class
