' Stand-in for the Active Directory ADSystemInfo COM object that CreateObject("ADSystemInfo") makes:
' only UserName, the signed-in user's distinguished name. Mono's CreateObject has no COM; it makes
' the class, in the calling program or any .dll/.exe in its folder, whose ProgId attribute (or,
' lacking one, full name) equals the ProgId asked for.
Imports System.Runtime.InteropServices
Imports System.Security.Principal

Namespace ActiveDs

    <ProgId("ADSystemInfo")>
    Public Class ADSystemInfo

        ''' <summary>
        ''' "CN=&lt;user&gt;,OU=&lt;site&gt;,OU=Users,DC=zaltador,DC=example", the user being the
        ''' account name after its "\" and the site the ADSYSTEMINFO_SITE environment variable. With
        ''' no site set the name has no OU: "CN=&lt;user&gt;,CN=Users,DC=zaltador,DC=example".
        ''' </summary>
        Public ReadOnly Property UserName() As String
            Get
                Dim account As String = WindowsIdentity.GetCurrent().Name
                Dim user As String = account.Substring(account.LastIndexOf("\") + 1)
                Dim site As String = Environment.GetEnvironmentVariable("ADSYSTEMINFO_SITE")
                Return "CN=" & user & If(String.IsNullOrEmpty(site), ",CN=Users", ",OU=" & site & ",OU=Users") & ",DC=zaltador,DC=example"
            End Get
        End Property

    End Class

End Namespace
