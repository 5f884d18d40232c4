''' <summary>
''' Stand-in for the maker's own licence provider, which cannot be had here. It grants no licence,
''' ever, so LicenseManager.Validate in the controls' constructors throws LicenseException.
''' </summary>
Public Class LicenseProvider
    Inherits System.ComponentModel.LicenseProvider

    Public Overrides Function GetLicense(ByVal context As System.ComponentModel.LicenseContext, ByVal type As System.Type, ByVal instance As Object, ByVal allowExceptions As Boolean) As System.ComponentModel.License
        Return Nothing
    End Function
End Class
