''' <summary>
''' Shared name, ammo and decay values, with lifestealmax starting at 0; unlike Setuptwo it also has
''' Hammo_burnt and Hitem_decayt.
''' </summary>
Public Class Setupone
    Public Shared name As String
    Public Shared ammo_wea As Decimal
    Public Shared Ammo_amp As Decimal
    Public Shared Weap_decay As Decimal
    Public Shared Amp_decay As Decimal
    Public Shared Att_decay As Decimal
    Public Shared lifestealmax As Integer = 0
    Public Shared Hammo_burn As Decimal
    Public Shared Hitem_decay As Decimal
    Public Shared Hammo_burnt As Decimal
    Public Shared Hitem_decayt As Decimal
End Class
