''' <summary>
''' The one-window flags that every page reads and sets: 1 while the Help, Glossary or SW Info
''' window is open, 0 otherwise.
''' </summary>
Module Module1
    Public help_short As Integer
    Public glossary_short As Integer
    Public sw_info_short As Integer
End Module
