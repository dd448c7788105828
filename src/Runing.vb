''' <summary>
''' Shared state with no logic: decimal totals and unsigned counters that start at zero, a file path
''' with an index starting at -1, pause and update flags, and two thread references. Because every
''' field is Shared, any form or thread that touches them sees the same values.
''' </summary>
Public Class Runing
    Public Shared File_index As Long = -1
    Public Shared Filepath As String
    Public Shared runammo As Decimal = 0.0
    Public Shared rundecay As Decimal = 0.0
    Public Shared runhammo As Decimal = 0.0
    Public Shared runhdecay As Decimal = 0.0
    Public Shared runshap As Decimal = 0.0
    Public Shared runotherloot As Decimal = 0.0
    Public Shared runammomu As Decimal = 0.0
    ''' <summary>
    ''' These counters are unsigned, so decrementing one below zero raises an overflow exception
    ''' under default checked arithmetic.
    ''' </summary>
    Public Shared crit As UInteger = 0
    Public Shared shotscount As ULong = 0
    Public Shared totaldamage As Decimal = 0.0
    Public Shared evaded As UInteger = 0
    Public Shared miss As UInteger = 0
    Public Shared loots As UInteger = 0
    Public Shared mob_hits As UInteger = 0
    Public Shared mob_miss As UInteger = 0
    Public Shared mob_hit As UInteger = 0
    Public Shared you_evade As UInteger = 0
    Public Shared time As String
    Public Shared pause As Boolean = False
    Public Shared updaterthread As Threading.Thread
    Public Shared readerthread As Threading.Thread
    Public Shared update As Boolean = True
    Public Shared killone As Boolean
    Public Shared killtwo As Boolean


End Class
