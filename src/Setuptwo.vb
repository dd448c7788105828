''' <summary>
''' Second shared set of Setupone's fields, lacking Hammo_burnt and Hitem_decayt; only lifestealmax
''' has an explicit start value.
''' </summary>
Public Class Setuptwo
    Public Shared name As String
    Public Shared ammo_wea As Decimal
    Public Shared Ammo_amp As Decimal
    Public Shared Weap_decay As Decimal
    Public Shared Amp_decay As Decimal
    Public Shared Att_decay As Decimal
    Public Shared lifestealmax As Integer = 0
    Public Shared Hammo_burn As Decimal
    Public Shared Hitem_decay As Decimal
End Class
