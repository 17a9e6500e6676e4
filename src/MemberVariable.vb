''' <summary>
''' Plain data holder for a name, a type string and four independent Boolean flags, with no
''' validation.
''' </summary>
Class MemberVariable
    Public Property Name As String
    Public Property DataType As String
    Public Property IsReadOnly As Boolean
    Public Property IsWriteOnly As Boolean
    Public Property IsArray As Boolean
    Public Property IsList As Boolean
End Class
