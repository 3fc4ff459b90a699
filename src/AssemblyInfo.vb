''' <summary>
''' Describes this program from the attributes that the build puts on its assembly.
''' </summary>
Public Class AssemblyInfo

    Public ReadOnly Property Title As String
        Get
            Dim attribute As Reflection.AssemblyTitleAttribute = CType(System.Attribute.GetCustomAttribute(GetType(AssemblyInfo).Assembly, GetType(Reflection.AssemblyTitleAttribute)), Reflection.AssemblyTitleAttribute)
            Return attribute.Title
        End Get
    End Property

End Class
