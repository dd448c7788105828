''' <summary>
''' A second, separate copy of Killonec's shared fields, starting likewise with both flags False and
''' loot at zero.
''' </summary>
Public Class Killtwoc
    Public Shared killing As Boolean = False
    Public Shared looting As Boolean = False
    Public Shared damage As Decimal
    Public Shared loot As Decimal = 0.0
    Public Shared hit_kill As Int16 = 0
    Public Shared killstart As DateTime
    Public Shared kill_looted As DateTime
    Public Shared killcostrun As Decimal
End Class
