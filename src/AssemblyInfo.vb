''' <summary>
''' The program's assembly information, as set under Project -> Properties -> Application ->
''' Assembly Information.
''' </summary>
Public Class AssemblyInfo

    Public ReadOnly Property Title As String
        Get
            Return CType(Attribute.GetCustomAttribute(GetType(AssemblyInfo).Assembly, GetType(System.Reflection.AssemblyTitleAttribute)), System.Reflection.AssemblyTitleAttribute).Title
        End Get
    End Property

End Class
