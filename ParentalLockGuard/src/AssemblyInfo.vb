Public Class AssemblyInfo
    Private myType As System.Type

    Public Sub New()
        myType = GetType(frmPLGmain)
    End Sub

    Public ReadOnly Property AsmName() As String
        Get
            Return myType.Assembly.GetName().Name
        End Get
    End Property

    Public ReadOnly Property AsmFQName() As String
        Get
            Return myType.Assembly.GetName().FullName
        End Get
    End Property

    Public ReadOnly Property CodeBase() As String
        Get
            Return myType.Assembly.CodeBase
        End Get
    End Property

    Public ReadOnly Property Copyright() As String
        Get
            Dim attrType As System.Type = GetType(System.Reflection.AssemblyCopyrightAttribute)
            Dim attr As System.Reflection.AssemblyCopyrightAttribute
            Dim attrs() As Object = myType.Assembly.GetCustomAttributes(attrType, False)
            attr = CType(attrs(0), System.Reflection.AssemblyCopyrightAttribute)
            Return attr.Copyright
        End Get
    End Property

    Public ReadOnly Property Company() As String
        Get
            Dim attrType As System.Type = GetType(System.Reflection.AssemblyCompanyAttribute)
            Dim attr As System.Reflection.AssemblyCompanyAttribute
            Dim attrs() As Object = myType.Assembly.GetCustomAttributes(attrType, False)
            attr = CType(attrs(0), System.Reflection.AssemblyCompanyAttribute)
            Return attr.Company
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Dim attrType As System.Type = GetType(System.Reflection.AssemblyDescriptionAttribute)
            Dim attr As System.Reflection.AssemblyDescriptionAttribute
            Dim attrs() As Object = myType.Assembly.GetCustomAttributes(attrType, False)
            attr = CType(attrs(0), System.Reflection.AssemblyDescriptionAttribute)
            Return attr.Description
        End Get
    End Property

    Public ReadOnly Property Product() As String
        Get
            Dim attrType As System.Type = GetType(System.Reflection.AssemblyProductAttribute)
            Dim attr As System.Reflection.AssemblyProductAttribute
            Dim attrs() As Object = myType.Assembly.GetCustomAttributes(attrType, False)
            attr = CType(attrs(0), System.Reflection.AssemblyProductAttribute)
            Return attr.Product
        End Get
    End Property

    Public ReadOnly Property Title() As String
        Get
            Dim attrType As System.Type = GetType(System.Reflection.AssemblyTitleAttribute)
            Dim attrs() As Object = myType.Assembly.GetCustomAttributes(attrType, False)
            Dim attr As System.Reflection.AssemblyTitleAttribute = CType(attrs(0), System.Reflection.AssemblyTitleAttribute)
            Return attr.Title
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return myType.Assembly.GetName().Version.ToString()
        End Get
    End Property
End Class
