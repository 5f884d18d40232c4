Imports System.ComponentModel
Imports System.Reflection
Imports Xunit

' Windows Forms objects are not thread-safe, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives both applications without running a message loop. Forms are built either through the
''' application object or directly. Menu items and links are triggered in code, and the resulting
''' child forms, label texts or exceptions are inspected.
''' </summary>
Public Class ProgramTests

    ''' <summary>Creates the main form the way the program's application object does at start.</summary>
    Private Shared Function StartMainForm(ByVal program As Assembly, ByVal applicationType As String) As Form
        ' The application type is looked up by its full name in the given assembly and created
        ' with its parameterless constructor.
        Dim app As Object = Activator.CreateInstance(program.GetType(applicationType))
        ' NonPublic is needed because OnCreateMainForm and MainForm are protected on the
        ' application base; calling only OnCreateMainForm assigns the main form without starting
        ' the application.
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return DirectCast(app.GetType().GetProperty("MainForm", flags).GetValue(app, Nothing), Form)
    End Function

    Private Shared Function StartMainMenu() As Main.MainMenu
        Dim menu As Main.MainMenu = DirectCast(StartMainForm(GetType(Main.MainMenu).Assembly, "Main.My.MyApplication"), Main.MainMenu)
        menu.Show()
        Return menu
    End Function

    Private Shared Function MenuItem(ByVal menu As Form, ByVal text As String) As ToolStripMenuItem
        ' Only the first top-level item's drop-down is searched; Cast throws if any entry is not a
        ' ToolStripMenuItem, and Single throws when no entry or several carry the text.
        Dim sample As ToolStripMenuItem = DirectCast(menu.MainMenuStrip.Items(0), ToolStripMenuItem)
        Return sample.DropDownItems.Cast(Of ToolStripMenuItem)().Single(Function(i) i.Text = text)
    End Function

    Private Shared Function LabelText(ByVal form As Form, ByVal name As String) As String
        ' The recursive search reaches controls inside nested containers; Single fails on a
        ' missing or duplicated name.
        Return form.Controls.Find(name, True).Single().Text
    End Function

    ''' <summary>Clicks a LinkLabel on the form and returns what its handler threw.</summary>
    Private Shared Function ClickLink(ByVal form As Form, ByVal name As String) As Exception
        Dim link As LinkLabel = DirectCast(form.Controls.Find(name, True).Single(), LinkLabel)
        ' OnLinkClicked is protected, so reflection raises LinkClicked for the first link as a
        ' user click would.
        Dim onLinkClicked As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        Try
            onLinkClicked.Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Catch ex As TargetInvocationException
            Return ex.InnerException
        End Try
        Return Nothing
    End Function

    <Fact>
    Public Sub MainStartsWithTheMdiMenu()
        Using menu As Main.MainMenu = StartMainMenu()
            Assert.True(menu.IsMdiContainer)
            Assert.Equal("FenneRexSample", menu.MainMenuStrip.Items(0).Text)
            Assert.NotNull(MenuItem(menu, "RectangleShape"))
            Assert.NotNull(MenuItem(menu, "LineShape"))
        End Using
    End Sub

    <Fact>
    Public Sub RectangleShapeMenuOpensANewChildEachClick()
        Using menu As Main.MainMenu = StartMainMenu()
            MenuItem(menu, "RectangleShape").PerformClick()
            MenuItem(menu, "RectangleShape").PerformClick()

            Dim children As SampleShape.RectangleShape() = menu.MdiChildren.OfType(Of SampleShape.RectangleShape)().ToArray()
            Assert.Equal(2, children.Length)
            ' Two clicks on one item must give two distinct forms, not one reused child.
            Assert.NotSame(children(0), children(1))
            For Each child As SampleShape.RectangleShape In children
                Assert.Equal("RectangleShape", LabelText(child, "lblTitle"))
                ' Only the start of each description is checked, so later text may change.
                Assert.StartsWith("枠線の濃い色を取得および設定します。", LabelText(child, "lblBorderColorDark"))
                Assert.StartsWith("塗りつぶしの種類を取得および設定します。", LabelText(child, "lblFillStyle"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LineShapeMenuOpensAChild()
        Using menu As Main.MainMenu = StartMainMenu()
            MenuItem(menu, "LineShape").PerformClick()

            Dim child As SampleShape.LineShape = menu.MdiChildren.OfType(Of SampleShape.LineShape)().Single()
            Assert.Equal("LineShape", LabelText(child, "lblTitle"))
            Assert.StartsWith("線の太さを取得および設定します。", LabelText(child, "lblLineWidth"))
            Assert.StartsWith("【注意】", LabelText(child, "lblCaution"))
        End Using
    End Sub

    <Fact>
    Public Sub SampleShapeStartsWithTheRectangleShapeList()
        ' The second program starts the same way, and its main form must be the RectangleShape
        ' sample form.
        Using form As Form = StartMainForm(GetType(SampleShape.RectangleShape).Assembly, "SampleShape.My.MyApplication")
            Assert.IsType(Of SampleShape.RectangleShape)(form)
        End Using
    End Sub

    <Fact>
    Public Sub RectangleShapeLinksEndInTheRefusedLicence()
        ' Built directly and never shown; each link's handler must end in the refused licence for
        ' RectangleShape.
        Using form As New SampleShape.RectangleShape
            For Each name As String In New String() {"linkBorderWidth", "linkCornerRadius", "linkFillColor2"}
                Dim refused As LicenseException = Assert.IsType(Of LicenseException)(ClickLink(form, name))
                Assert.Equal(GetType(Renbeto.FenneRex.RectangleShape), refused.LicensedType)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LineShapeLinkEndsInTheRefusedLicence()
        Using form As New SampleShape.LineShape
            ' The line form's single link must fail with the refusal for LineShape.
            Dim refused As LicenseException = Assert.IsType(Of LicenseException)(ClickLink(form, "linkLineStyle"))
            Assert.Equal(GetType(Renbeto.FenneRex.LineShape), refused.LicensedType)
        End Using
    End Sub

End Class
