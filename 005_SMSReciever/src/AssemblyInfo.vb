Imports System.Reflection

''' <summary>
''' Title, version and copyright of School SMS, read from the attributes that the project file
''' sets on the assembly. frmAbout shows them.
''' </summary>
Public Class AssemblyInfo
    Private m_Assembly As [Assembly] = GetType(AssemblyInfo).Assembly

    Public ReadOnly Property Title() As String
        Get
            Return CType([Attribute].GetCustomAttribute(m_Assembly, GetType(AssemblyTitleAttribute)), AssemblyTitleAttribute).Title
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return m_Assembly.GetName().Version.ToString()
        End Get
    End Property

    Public ReadOnly Property Copyright() As String
        Get
            Return CType([Attribute].GetCustomAttribute(m_Assembly, GetType(AssemblyCopyrightAttribute)), AssemblyCopyrightAttribute).Copyright
        End Get
    End Property
End Class
