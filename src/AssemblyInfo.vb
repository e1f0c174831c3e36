Imports System.Reflection

<Assembly: AssemblyProduct("Front Desk")>
<Assembly: AssemblyCopyright("Copyright © 2026")>
<Assembly: AssemblyVersion("1.0.0.0")>

' What the pages show of this assembly: the product's logo, the footer's note and the licence type.
Public Class AssemblyInfo

    Public Shared Function GetProductLogo() As String
        Return "../Img/ProductLogo.png"
    End Function

    Public Shared Function GetApplicationFooterNote() As String
        Dim app As Assembly = GetType(AssemblyInfo).Assembly
        Return app.GetCustomAttribute(Of AssemblyProductAttribute)().Product & " " & app.GetName().Version.ToString() &
            ". " & app.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright
    End Function

    ' The project holds no licence.
    Public Shared Function GetLicenseType() As String
        Return "Unlicensed"
    End Function
End Class
