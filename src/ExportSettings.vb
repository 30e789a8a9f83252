''' <summary>
''' The program's shared export choice: the dialog's Load shows it, its handlers write it, and
''' the program that shows the dialog reads it after it closes.
''' </summary>
''' <remarks>The start values are the dialog's own defaults.</remarks>
Public Module ExportSettings
    ''' <summary>1 when the pages go into one default file.</summary>
    Public sf As Integer = 1
    ''' <summary>1 when each branch goes into a file of its own.</summary>
    Public sg As Integer = 0
    ''' <summary>1 when only a range of levels is exported.</summary>
    Public sh As Integer = 0
    ''' <summary>The first level of that range.</summary>
    Public si As Integer = 1
    ''' <summary>The last level of that range.</summary>
    Public sj As Integer = 2
End Module
