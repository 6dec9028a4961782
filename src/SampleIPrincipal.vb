Imports System
Imports System.Security.Principal
Imports System.Data.OleDb
Public Class SampleIPrincipal
    Implements IPrincipal

    ' Private state is the identity
    Private identityValue As SampleIIdentity
    ' The interface defines this property.  In general,
    ' though, it is not related to the private state
    Public ReadOnly Property Identity() As System.Security.Principal.IIdentity Implements System.Security.Principal.IPrincipal.Identity
        Get
            Return identityValue
        End Get
    End Property
    ' This method ignores the IPrincipal implementation and
    ' directly uses the identity to determine role
    Function IsInRole(ByVal role As String) As Boolean Implements System.Security.Principal.IPrincipal.IsInRole
        Return role = identityValue.Role.ToString()
    End Function
#Region "Constructors"
    ' Constructor
    Public Sub New(ByVal name As String, ByVal password As String)
        identityValue = New SampleIIdentity(name, password)
    End Sub
#End Region
End Class
