Imports System.Reflection

''' <summary>
''' Reads this program's assembly attributes; frmMain_Load takes the window title from Title.
''' </summary>
Public Class AssemblyInfo
    Public ReadOnly Property Title() As String
        Get
            Dim attribute As AssemblyTitleAttribute = _
                CType(System.Attribute.GetCustomAttribute(GetType(AssemblyInfo).Assembly, GetType(AssemblyTitleAttribute)), AssemblyTitleAttribute)
            Return If(attribute Is Nothing, String.Empty, attribute.Title)
        End Get
    End Property
End Class
