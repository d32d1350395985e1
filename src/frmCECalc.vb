Imports CE_Calc_Design.QLM

Public Class frmCECalc
    Protected license As LicenseValidator                    'Create a license validator object.

    ' True if there is a valid license registered for this application,
    ' False if not.
    Private registered As Boolean

    ''' <summary>
    ''' The validator is created here because the Load handler uses it before any user action.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Instantiate the license validator object.
        license = New LicenseValidator
    End Sub

    Private Sub frmCECalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display a dialog to collect user license information if there is no
        ' valid license registered for this application.

        ' Set a flag in case validation fails we can prevent the form to continue loading.
        registered = True

        ' The ValidateLicenseAtStartup method performs the license validation without
        ' the user interface.
        Dim expirationReminder As Boolean
        Dim isExpired As Boolean = False
        Dim expirationMessage As String
        expirationMessage = String.Empty
        ' Validate the license.  If the license is registered, nothing will happen.
        ' If it's not, the trial key file is opened and the user is prompted to register.
        If license.ValidateLicenseAtStartup(String.Empty, isExpired, expirationMessage, expirationReminder) Then
        Else
            ' The validator is asked a second time with the machine name as its first argument.
            ' The trial key file and the license form are reached only when both calls return
            ' False.
            If (license.ValidateLicenseAtStartup(Environment.MachineName, isExpired, expirationMessage, expirationReminder)) Then

            Else
                ' If this file is missing, Process.Start throws before the license form is shown.
                System.Diagnostics.Process.Start("C:\Program Files\CE Calc\CE CALC Trial License Key.txt")
                ' This comes after opening the trial key file so the key is visible while the
                ' modal license form waits for input.
                DisplayLicenseForm()
            End If
        End If

        ' If no license is registered, close the form and exit the program.
        If registered = False Then
            ' Closing from Load stops the main window from ever showing. The license form has
            ' already been closed by then, because ShowDialog blocks.
            Me.Close()
        Else
            ' Show a reminder to purchase a key if the validator asks for one.
            If expirationReminder = True Then
                ' The local flag starts False, so the reminder appears only when a validation call
                ' sets it. It is shown without blocking so Load can finish.
                Dim objForm As New frmPurchaseKey
                objForm.Show(Me)
            End If
        End If
    End Sub


    Private Sub DisplayLicenseForm()
        ' Create an instance of the license form object, passing a reference to the
        ' license validator object.
        Dim licenseForm As New QlmLicenseFrm(license)

        ' Display the license form.
        licenseForm.ShowDialog()

        ' Quit the application if the user clicks on the close button in the license form.
        If licenseForm.DialogResult = DialogResult.No Then
            ' Only a No result marks the application unregistered, and only the Load handler reads
            ' this flag. A No from the menu item therefore leaves the main window open.
            registered = False
        End If
    End Sub

    Private Sub btnStrmWtr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStrmWtr.Click
        'Show secondary form
        Dim objForm As New frmStormWtr
        ' Every click creates a new owned window, so repeated clicks open several copies. All of
        ' them close and minimise with this form.
        objForm.Show(Me)

    End Sub

    Private Sub btnOpenChannels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenChannels.Click
        'Show secondary form
        Dim objForm As New frmOpenChannels
        objForm.Show(Me)
    End Sub

    Private Sub btnCulverts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulverts.Click
        'Show secondary form
        Dim objForm As New frmCulverts
        objForm.Show(Me)
    End Sub

    Private Sub btnGravitySewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGravitySewer.Click
        'Show secondary form
        Dim objForm As New frmGravitySewer
        objForm.Show(Me)
    End Sub

    Private Sub btnForceMainsPumps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForceMainsPumps.Click
        'Show secondary form
        Dim objForm As New frmForceMainsPumps
        objForm.Show(Me)
    End Sub

    Private Sub btnUnitConversions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnitConversions.Click
        ' Show secondary form
        Dim objForm As New frmUnitConversion
        objForm.Show(Me)
    End Sub

    Private Sub btnPavement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavement.Click
        'Show secondary form
        Dim objForm As New frmPavement
        objForm.Show(Me)
    End Sub

    Private Sub btnTraffic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTraffic.Click
        'Show secondary form
        Dim objForm As New frmTraffic
        objForm.Show(Me)
    End Sub

    Private Sub btnSurveying_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveying.Click
        'Show secondary form
        Dim objForm As New frmSurveying
        objForm.Show(Me)
    End Sub

    Private Sub btnFoundations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFoundations.Click
        'Show secondary form
        Dim objForm As New frmConcreteFloorSlabs
        objForm.Show(Me)
    End Sub

    Private Sub btnReferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReferences.Click
        'Show secondary form
        Dim objForm As New frmReferences
        objForm.Show(Me)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Opens the product web site when clicked
        System.Diagnostics.Process.Start("http://www.prinenia.com")
    End Sub

    Private Sub LicenseFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseFormToolStripMenuItem.Click
        ' Display a form that displays licensing information. 
        DisplayLicenseForm()
    End Sub

End Class
