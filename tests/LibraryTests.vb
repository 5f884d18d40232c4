Imports System.ComponentModel
Imports Xunit

''' <summary>
''' Checks that the library's licensed controls refuse to be created: building either control, or
''' Form1, must throw LicenseException because no licence is granted. It also checks that each
''' control's ToolboxBitmap attribute yields a 16 by 16 image.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub CreatingAControlIsRefusedALicence()
        Assert.Equal(GetType(Renbeto.FenneRex.RectangleShape), Assert.Throws(Of LicenseException)(Function() New Renbeto.FenneRex.RectangleShape).LicensedType)
        Assert.Equal(GetType(Renbeto.FenneRex.LineShape), Assert.Throws(Of LicenseException)(Function() New Renbeto.FenneRex.LineShape).LicensedType)
        ' Form1's refusal names RectangleShape, the licensed control its construction reaches
        ' first.
        Assert.Equal(GetType(Renbeto.FenneRex.RectangleShape), Assert.Throws(Of LicenseException)(Function() New Renbeto.FenneRex.Form1).LicensedType)
    End Sub

    <Fact>
    Public Sub ToolboxBitmapsAreFound()
        For Each control As Type In New Type() {GetType(Renbeto.FenneRex.RectangleShape), GetType(Renbeto.FenneRex.LineShape)}
            ' Passing False excludes inherited attributes, so Single requires exactly one on the
            ' type itself.
            Dim attribute As ToolboxBitmapAttribute = control.GetCustomAttributes(GetType(ToolboxBitmapAttribute), False).Cast(Of ToolboxBitmapAttribute)().Single()
            Using image As Image = attribute.GetImage(control)
                Assert.Equal(New Size(16, 16), image.Size)
            End Using
        Next
    End Sub

End Class
