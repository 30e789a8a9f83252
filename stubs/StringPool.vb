' Stand-in for the larger program's string pool, whose strings are not in these sources.
' Each function returns only a placeholder that names its own number.
Namespace Localization
    Public NotInheritable Class StringPool
        Public Shared Function GetString16() As String
            Return "String16"
        End Function
        Public Shared Function GetString226() As String
            Return "String226"
        End Function
        Public Shared Function GetString235() As String
            Return "String235"
        End Function
        Public Shared Function GetString248() As String
            Return "String248"
        End Function
        Public Shared Function GetString284() As String
            Return "String284"
        End Function
        Public Shared Function GetString297() As String
            Return "String297"
        End Function
        Public Shared Function GetString321() As String
            Return "String321"
        End Function
        Public Shared Function GetString375() As String
            Return "String375"
        End Function
        Public Shared Function GetString376() As String
            Return "String376"
        End Function
        Public Shared Function GetString377() As String
            Return "String377"
        End Function
        Public Shared Function GetString378() As String
            Return "String378"
        End Function
        Public Shared Function GetString379() As String
            Return "String379"
        End Function
        Public Shared Function GetString380() As String
            Return "String380"
        End Function
        Public Shared Function GetString381() As String
            Return "String381"
        End Function
        Public Shared Function GetString382() As String
            Return "String382"
        End Function
        Public Shared Function GetString383() As String
            Return "String383"
        End Function
        Public Shared Function GetString384() As String
            Return "String384"
        End Function
        Public Shared Function GetString385() As String
            Return "String385"
        End Function
        Public Shared Function GetString386() As String
            Return "String386"
        End Function
        Public Shared Function GetString387() As String
            Return "String387"
        End Function
        Public Shared Function GetString388() As String
            Return "String388"
        End Function
        Public Shared Function GetString389() As String
            Return "String389"
        End Function
        Public Shared Function GetString390() As String
            Return "String390"
        End Function
        Public Shared Function GetString391() As String
            Return "String391"
        End Function
    End Class
End Namespace
