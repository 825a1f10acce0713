Imports System.Reflection
Imports System.Windows.Forms
Imports DalteVan
Imports Xunit

' The About window and the dialogs it opens, driven as a user drives them. One class: Mono's
' Windows Forms wants its forms on one thread.
Public Class AboutWindowTests

    ' Shows a new About window as a copy deployed from updateLocation would (Nothing: not deployed).
    Private Shared Function ShowAbout(updateLocation As String) As frmAbout
        Environment.SetEnvironmentVariable("DALTEVAN_UPDATE_LOCATION", updateLocation)
        Try
            Dim about As New frmAbout()
            about.Show()
            Return about
        Finally
            Environment.SetEnvironmentVariable("DALTEVAN_UPDATE_LOCATION", Nothing)
        End Try
    End Function

    Private Shared Function TextOf(form As Form, controlName As String) As String
        Return form.Controls.Find(controlName, True)(0).Text
    End Function

    ' Raises the control's event (OnClick, OnDoubleClick) as a user does, and checks that it opens a
    ' modal dialogType that shows the text shown and that its OK closes. A timer, ticking inside the
    ' dialog's message loop, reads the dialog and presses its OK.
    Private Shared Sub AssertOpensDialog(control As Control, onEvent As String, dialogType As Type, textBoxName As String, shown As String)
        Dim dialog As Form = Nothing
        Dim modal, closedByOk As Boolean
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                Try
                    modal = dialog.Modal
                    text = TextOf(dialog, textBoxName)
                    CType(dialog.Controls.Find("cmdOk", True)(0), Button).PerformClick()
                    closedByOk = Not dialog.Visible
                Finally
                    If dialog.Visible Then dialog.Close()
                End Try
            End Sub
        timer.Start()
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        timer.Dispose()
        Assert.IsType(dialogType, dialog)
        Assert.True(modal)
        Assert.Contains(shown, text)
        Assert.True(closedByOk)
    End Sub

    <Fact>
    Public Sub Load_NotDeployed_ShowsAssemblyInformation()
        Using about = ShowAbout(Nothing)
            Assert.Equal("Valdarel Software Manager", about.Text)
            Assert.Equal("Valdarel Software Manager (Not Deployed)", TextOf(about, "LblProductName"))
            Assert.Equal("Valdarel Software Manager  Deployment Version: v 1.0.0.0", TextOf(about, "lblDeployment"))
            Assert.Equal("© 2024 VALDAREL LLC. ", TextOf(about, "LblCopyright"))
            Assert.Equal("VALDAREL LLC (555) 010-0000", TextOf(about, "LblCompanyName"))
        End Using
    End Sub

    <Fact>
    Public Sub Load_UpdateLocation_NamesTheInstallType()
        For Each c In {("https://example.com/Beta/app/", "(Beta)"),
                       ("https://www.example.com/app/", "(Production)"),
                       ("https://www.example.com/Alpha/app/", "(Alpha)")}
            Using about = ShowAbout(c.Item1)
                Assert.Equal("Valdarel Software Manager " & c.Item2, TextOf(about, "LblProductName"))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Ok_ClosesTheWindow()
        Dim about = ShowAbout(Nothing)
        CType(about.Controls.Find("cmdOk", True)(0), Button).PerformClick()
        Assert.False(about.Visible)
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub LicenseLink_OpensTheAgreement()
        Using about = ShowAbout(Nothing)
            AssertOpensDialog(about.Controls.Find("lblUserAgreementLink", True)(0), "OnClick",
                              GetType(frmEULA), "txtEULA", "end-user license agreement of Valdarel Software Manager")
        End Using
    End Sub

    <Fact>
    Public Sub DeploymentAndCopyright_OpenTheRevisions()
        Using about = ShowAbout(Nothing)
            For Each line In {"lblDeployment", "LblCopyright"}
                AssertOpensDialog(about.Controls.Find(line, True)(0), "OnDoubleClick",
                                  GetType(frmRevisions), "txtRevisions", "v1.0.0.0")
            Next
        End Using
    End Sub
End Class
