' ******************************************************************************
' frmAbout - the form displays various program related information to the user,
' such as the deployment version and the copyright notice.
' ******************************************************************************
Public Class frmAbout
    ''' <summary>
    ''' Set to "help" by the Load handler, UpdateScreen and the flash-writes double-click handler;
    ''' no shown code reads it.
    ''' </summary>
    Dim winIDstr As String

    Public DisplayProductKeyInfo As Boolean
    Public DisplayInetVersionInfo As Boolean
    ''' <summary>
    ''' When True, errors caught in Load and in the user agreement link show the full exception text
    ''' and then offer to close the whole application.
    ''' </summary>
    Public DebugModeFlag As Boolean = False
    ''' <summary>
    ''' Works apart from DebugModeFlag and shows the message and then the stack trace in two
    ''' separate boxes, so with both flags set the user sees four prompts.
    ''' </summary>
    Public debugModeVFlag As Boolean = False          'Verify Debug Mode flag


    Private Sub frmAbout_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub frmAbout_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This procedure is called when the form first comes up, the formload routine
        'gets the deployment information associated with this software and displays
        'it on the screen

        Dim updateURL As String
        Dim typeOfInstall As String

        winIDstr = "help"

        Me.CenterToScreen()
        ' This label stays if reading the update location throws, which happens when the
        ' application was not network-deployed, because the Catch below swallows the error.
        typeOfInstall = "(Not Deployed)"

        ' ********* SET TITLE BASED ON INSTALL SERVER ************************
        Try
            updateURL = My.Application.Deployment.UpdateLocation.ToString


            If InStr(updateURL, "Beta") Then
                typeOfInstall = "(Beta)"
            End If

            If InStr(updateURL, "www.") Then
                typeOfInstall = "(Production)"
            End If

            If InStr(updateURL, "Alpha") Then
                typeOfInstall = "(Alpha)"
            End If

        Catch ex As Exception
            'Do Nothing
        End Try


        ' XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        Try


            ' UpdateScreen only resets winIDstr, so it has no effect on the labels filled below.
            UpdateScreen()

            Dim appTitle As String
            ' An empty Title falls back to the assembly name with any extension removed.
            If My.Application.Info.Title <> "" Then
                appTitle = My.Application.Info.Title
            Else
                'If the AssemblyTitle Is Not set, use the EXE name.
                appTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            End If

            Me.Text = String.Format(appTitle)

            LblProductName.Text = "Valdarel Software Manager " & typeOfInstall
            ' A failure to read the assembly version is handled here, so it shows "N/A" and does
            ' not abort the rest of the label setup.
            Try
                lblDeployment.Text = String.Format("Valdarel Software Manager  Deployment Version: v {0}", My.Application.Info.Version.ToString())

            Catch ex As Exception
                lblDeployment.Text = "Valdarel Software Manager Deployment Version: N/A"

            End Try


            ' The label is hidden before its text is set, so the board-version text below is not
            ' shown.
            lblVersion.Visible = False
            LblCopyright.Text = "© 2024 VALDAREL LLC. "

            'Display the most recent version of interest
            lblDisplayVersion.Text = "Display Firmware Version: Not Connected"
            lblVersion.Text = "AccuNet Board Version: Not Connected"
            LblCompanyName.Text = My.Application.Info.CompanyName & " (555) 010-0000"

            ' The integer 0 is implicitly converted to the text "0".
            lblDataDumpErrorCount.Text = 0
            lblOwner.Text = ""
            txtDisplaySoftwareKey.Text = ""

        Catch ex As Exception
            ' Any exception in the block above skips the remaining label assignments. If the user
            ' answers Yes, Application.Exit is followed by End, which stops the process at once.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                Dim doExit As MsgBoxResult

                doExit = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If doExit = MsgBoxResult.Yes Then
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If

            If debugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)

            End If
        End Try
        ' XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

    Private Sub lblUserAgreementLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUserAgreementLink.Click
        Try

            ' Shows the default instance of frmEULA as a modal dialog, and the About form waits
            ' until it closes.
            frmEULA.ShowDialog()

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                Dim doExit As MsgBoxResult

                doExit = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If doExit = MsgBoxResult.Yes Then
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If

            If debugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)

            End If
        End Try


    End Sub

    Private Sub txtDisplaySoftwareKey_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDisplaySoftwareKey.MouseDoubleClick

    End Sub


    Private Sub lblVersion_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVersion.DoubleClick

    End Sub


    ''' <summary>
    ''' A double-click only resets winIDstr and changes nothing on screen.
    ''' </summary>
    Private Sub lblFlashWritesRemaining_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFlashWritesRemaining.DoubleClick
        winIDstr = "help"

    End Sub

    Public Sub UpdateScreen()
        winIDstr = "help"
    End Sub

    Private Sub lblDeployment_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDeployment.DoubleClick

        frmRevisions.ShowDialog()

    End Sub


    Private Sub PictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDoubleClick
        Dim strWebSiteLink As String = "https://www.vendor-site.example"
        ' Process.Start with a web address launches the registered handler, normally the default
        ' browser. Label4's click does the same with the same address.
        System.Diagnostics.Process.Start(strWebSiteLink)
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim strWebSiteLink As String = "https://www.vendor-site.example"
        System.Diagnostics.Process.Start(strWebSiteLink)
    End Sub

    Private Sub lblFlashWritesRemaining_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFlashWritesRemaining.Click

    End Sub

    Private Sub LblCopyright_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblCopyright.DoubleClick
        frmRevisions.ShowDialog()
    End Sub
End Class
