''' <summary>
''' What the program remembers for the run: kept in memory with these defaults.
''' </summary>
Public Class Settings

    Public FT2Format As String = ""
    Public V2Language As Integer = 0
    ''' <summary>
    ''' False: genres gather in GenreList; True: the single genre box is used.
    ''' </summary>
    Public SingleGC As Boolean = False
    Public WriteUnsync As Boolean = False
    ''' <summary>
    ''' Saved bounds of each dialog, by form name.
    ''' </summary>
    Public FormBounds As New Hashtable
    Public Genres As New ArrayList(V1TAG.GenreNames)
    Public Languages As New ArrayList(New String() {"eng", "ger", "fre", "spa", "ita", "dut", "por", "swe", "nor", "dan", "fin", "pol", "rus", "jpn", "chi"})
    ''' <summary>
    ''' The library of predefined artists and comment descriptors.
    ''' </summary>
    Public Artists As New ArrayList
    Public CommDescriptors As New ArrayList

End Class
