Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports GaldaNex.Library.Registration
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The wizard as the program builds it, under a display. Every message box that a test reaches is
''' answered on the next idle moment, and its text kept in Messages.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' Filled by AnswerMessageBoxes in the order the boxes appear. Tests compare the whole list, so
    ''' both the count and the order of messages matter.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Captured when the test instance is built, before a test changes the thread cultures, so that
    ''' Dispose can put them back for the next test on the same thread.
    ''' </summary>
    Private ReadOnly Culture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly UICulture As CultureInfo = Thread.CurrentThread.CurrentUICulture
    ''' <summary>
    ''' Reads frmRegister's resources under the thread's current UI culture at lookup time, so
    ''' expected strings follow whatever culture the test has set by then.
    ''' </summary>
    Private ReadOnly Strings As New Resources.ResourceManager(GetType(frmRegister))
    Private Form As frmRegister

    Public Sub New()
        ' Every test instance adds its own idle handler. Dispose removes it, or later tests would
        ' run this instance's handler and fill a stale list.
        AddHandler Application.Idle, AddressOf AnswerMessageBoxes
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.Idle, AddressOf AnswerMessageBoxes
        ' Form stays Nothing in a test that never calls Open, such as the Main test.
        If Form IsNot Nothing Then Form.Dispose()
        Thread.CurrentThread.CurrentCulture = Culture
        Thread.CurrentThread.CurrentUICulture = UICulture
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        ' The message box form and its text field are not public, so the box is found by its type
        ' name and its text is read through reflection.
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
                ' Closing a form changes Application.OpenForms while it is being enumerated, so
                ' only one box is answered per idle moment; a second box waits for the next idle.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds and shows the wizard as Main does, for the trial licence that Main starts.
    ''' </summary>
    Private Sub Open()
        ' Hands the thread's cultures to VST.MySystem, where the Main test expects the operating
        ' system's UI culture to be kept.
        VST.MySystem.Culture = CultureInfo.CurrentCulture
        VST.MySystem.UICulture = CultureInfo.CurrentUICulture
        VST.CurrentLicense = New License(VST.CurrentRelease, VST.CurrentEdition)
        ' Load on this licence always returns False, so NewTrial always runs and IsTrial becomes
        ' True.
        If Not VST.CurrentLicense.Load Then VST.CurrentLicense.NewTrial()
        Form = New frmRegister
        Form.Show()
        ' Lets the pending show and layout messages run before the test touches the form.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The licence refuses every key, so the pages behind the Activate page are reached by moving
    ''' the tab control itself.
    ''' </summary>
    Private Sub MoveTo(ByVal page As Integer)
        ' Setting SelectedTab raises SelectedTabChanged directly, bypassing whatever the Next
        ' button checks. Selecting the tab that is already selected does nothing.
        Form.tabWizard.SelectedTab = Form.tabWizard.Tabs(page)
    End Sub

    Private ReadOnly Property Page As Control
        Get
            ' Returns the page control itself, which the tests compare by identity with the form's
            ' tbp fields.
            Return Form.tabWizard.SelectedTab.TabPage
        End Get
    End Property

    Private Function LicenceText(ByVal name As String) As String
        Return CODE.mainres.GetString(name)
    End Function

    ''' <summary>
    ''' A UI culture without a name, which Mono gives when no locale names a language, starts in
    ''' English too.
    ''' </summary>
    <Theory>
    <InlineData("de-DE")>
    <InlineData("")>
    Public Sub MainOpensTheWizardOnTheActivatePageForATrial(ByVal osCulture As String)
        ' Main returns only after the idle handler below closes the wizard, so these hold what was
        ' seen on the first idle with the wizard visible.
        Dim caption As String = Nothing, onActivate As Boolean, user As String = Nothing
        Dim look As EventHandler =
            Sub(sender, e)
                Dim wizard As frmRegister = Application.OpenForms.OfType(Of frmRegister)().FirstOrDefault()
                ' Idle fires before the wizard is shown as well; those earlier calls are skipped.
                If wizard Is Nothing OrElse Not wizard.Visible Then Exit Sub
                caption = wizard.Text
                onActivate = wizard.tabWizard.SelectedTab.TabPage Is wizard.tbpActivate
                user = wizard.txtUserName.Text
                wizard.Close()
            End Sub
        AddHandler Application.Idle, look
        Try
            ' An empty name gives the invariant culture, whose Name is "".
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(osCulture)
            ' The licence is shared through VST, so a fresh one keeps an earlier test's trial
            ' state from reaching Main.
            VST.CurrentLicense = New License(VST.CurrentRelease, VST.CurrentEdition)
            VST.Main()
        Finally
            RemoveHandler Application.Idle, look
        End Try
        ' For both "de-DE" and "", Main is expected to switch the thread to en-US while keeping
        ' the original culture in MySystem.
        Assert.Equal("en-US", Thread.CurrentThread.CurrentUICulture.Name)
        Assert.Equal(osCulture, VST.MySystem.UICulture.Name)
        Assert.True(VST.CurrentLicense.IsTrial)
        Assert.True(onActivate)
        ' The thread is now en-US, so the title resource resolves in English, followed by the step
        ' counter "1 of 8".
        Assert.Equal(Strings.GetString("$this.Text") & "1 of 8", caption)
        Assert.Equal(Environment.UserName, user)
    End Sub

    ''' <summary>
    ''' Without a window manager Mono never activates a window, so the activation is raised as
    ''' Windows Forms raises it.
    ''' </summary>
    <Fact>
    Public Sub UserNameTakesTheFocusWhenTheFormIsActivated()
        Open()
        ' Focus is first moved away, so the assertion shows that activation itself moves it to the
        ' user name.
        Form.txtCDKey.Focus()
        ' OnActivated is protected, so it is invoked through reflection on the Form base type.
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, {EventArgs.Empty})
        Assert.Same(Form.txtUserName, Form.ActiveControl)
    End Sub

    <Fact>
    Public Sub NextAndBackMoveBetweenPagesAndTheButtonsFollow()
        Open()
        Assert.False(Form.cmdBack.Enabled)
        Assert.True(Form.cmdNext.Visible)
        MoveTo(1)
        Form.txtEmail.Text = "ann@example.org"
        ' From index 1 with a valid address, Next reaches index 2. The caption shows index plus
        ' one over the 8 tabs, giving "3 of 8".
        Form.cmdNext.PerformClick()
        Assert.Same(Form.tbpIdentity, Page)
        Assert.EndsWith("3 of 8", Form.Text)
        Assert.True(Form.cmdBack.Enabled)
        ' Back is never validated, not even with the e-mail field emptied.
        Form.cmdBack.PerformClick()
        Form.txtEmail.Text = " "
        ' The first Back reaches index 1. The address is then blanked, and the second Back still
        ' reaches index 0 with no message, as the empty Messages check at the end confirms.
        Form.cmdBack.PerformClick()
        Assert.Same(Form.tbpActivate, Page)
        Assert.EndsWith("1 of 8", Form.Text)
        Assert.False(Form.cmdBack.Enabled)
        Assert.True(Form.chkSendRegistration.Visible)
        ' Index 7 is the last of the 8 tabs, where Next is expected to be hidden.
        MoveTo(7)
        Assert.False(Form.cmdNext.Visible)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub UntickingSendRegistrationHidesNext()
        Open()
        Form.chkSendRegistration.Checked = False
        Assert.False(Form.cmdNext.Visible)
        Form.chkSendRegistration.Checked = True
        Assert.True(Form.cmdNext.Visible)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("   ")>
    Public Sub AnEmptyEmailKeepsTheRegisterPage(ByVal email As String)
        Open()
        MoveTo(1)
        Form.txtEmail.Text = email
        Form.cmdNext.PerformClick()
        Assert.Same(Form.tbpRegister, Page)
        ' One click gives exactly one message, the form's field.empty text.
        Assert.Equal({Strings.GetString("field.empty")}, Messages)
    End Sub

    ''' <summary>
    ''' Each survey page needs one ticked box or option: nothing ticked keeps it, one ticked moves on.
    ''' </summary>
    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub ASurveyPageNeedsOneTickedAnswer(ByVal survey As Integer)
        Open()
        MoveTo(survey)
        Form.cmdNext.PerformClick()
        ' Index 3 through 6 stays selected after a refused Next.
        Assert.Equal(survey, Form.tabWizard.SelectedTab.Index)
        Assert.Equal({Strings.GetString("field.check")}, Messages)
        ' Ticks the last CheckBox or RadioButton among the page's controls; any one answer should
        ' be enough.
        Dim answer As Control = Page.Controls.OfType(Of ButtonBase)().Last()
        If TypeOf answer Is CheckBox Then CType(answer, CheckBox).Checked = True Else CType(answer, RadioButton).Checked = True
        Form.cmdNext.PerformClick()
        Assert.Equal(survey + 1, Form.tabWizard.SelectedTab.Index)
        ' Still a single message, so the second Next raised none.
        Assert.Single(Messages)
    End Sub

    <Fact>
    Public Sub ARefusedKeyKeepsTheActivatePage()
        Open()
        ' The padded key is not empty, so Activate returns False instead of throwing.
        Form.txtCDKey.Text = " ABCD-1234 "
        Form.txtCompany.Focus()
        Form.cmdNext.PerformClick()
        Assert.Same(Form.tbpActivate, Page)
        ' After the refusal, focus is expected back on the user name, not left on the company
        ' field.
        Assert.Same(Form.txtUserName, Form.ActiveControl)
        Assert.Equal({LicenceText("license.invalid")}, Messages)
        Assert.True(VST.CurrentLicense.IsTrial)
    End Sub

    <Fact>
    Public Sub FinishWithoutSendingActivatesAndStaysOpenWhenRefused()
        Open()
        ' With sending unticked, Finish is the way to activate from the first page.
        Form.chkSendRegistration.Checked = False
        Form.txtCDKey.Text = "ABCD-1234"
        Form.cmdFinish.PerformClick()
        Assert.Equal({LicenceText("license.invalid")}, Messages)
        Assert.True(Form.Visible)
        ' DialogResult None leaves the dialog open after the refused key.
        Assert.Equal(DialogResult.None, Form.DialogResult)
    End Sub

    ''' <summary>
    ''' A licence that cannot check the key throws; the wizard retries on a new Trial release,
    ''' Standard edition licence, and shows its comment when that throws too.
    ''' </summary>
    <Fact>
    Public Sub ARegistrationExceptionRetriesOnANewTrialLicence()
        Open()
        Dim first As License = VST.CurrentLicense
        ' txtCDKey is empty, so Activate throws. The test expects a retry on a new Trial, Standard
        ' licence, which throws again, and the exception's Comment is shown.
        Form.cmdNext.PerformClick()
        Assert.NotSame(first, VST.CurrentLicense)
        Assert.Equal(CODE.VSTRelease.Trial, VST.CurrentLicense.Release)
        Assert.Equal(CODE.VSTEdition.Standard, VST.CurrentLicense.Edition)
        Assert.Same(Form.tbpActivate, Page)
        Assert.Equal({"No CD key was given."}, Messages)
    End Sub

    <Fact>
    Public Sub FinishSendsTheRegistrationAndClosesWithOK()
        ' A random folder keeps this run's .eml apart; Message.Send reads the variable at send
        ' time.
        Dim pickup As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("GALDANEX_MAIL_PICKUP", pickup)
        Open()
        MoveTo(1)
        Form.txtEmail.Text = " ann@example.org "
        Form.txtFirstName.Text = "Ann"
        Form.txtCountry.Text = "Norway"
        Form.CheckBox2.Checked = True
        Form.RadioButton3.Checked = True
        MoveTo(7)
        Form.cmdFinish.PerformClick()
        ' Single requires exactly one mail in the folder.
        Dim mail As String = File.ReadAllText(Directory.GetFiles(pickup, "*.eml").Single())
        Directory.Delete(pickup, True)
        Assert.Equal(DialogResult.OK, Form.DialogResult)
        Assert.False(Form.Visible)
        Assert.Contains("To: ""GaldaNex Computing, Inc."" <register@vendor.example>", mail)
        ' The subject line uses the trimmed address.
        Assert.Contains("Subscribe ann@example.org upgrade" & vbCrLf & "--- GaldaNex Product Registration ---", mail)
        Assert.Contains(VST.GetUserInfo(), mail)
        Assert.Contains("Email:  ann@example.org " & vbCrLf & "First name: Ann" & vbCrLf, mail)
        Assert.Contains("Country: Norway" & vbCrLf, mail)
        ' A survey page is written as its tab title, then each box as "text: " with "X" appended
        ' when ticked.
        Assert.Contains(Form.tabWizard.Tabs(3).Text & vbCrLf & Form.CheckBox1.Text & ": " & vbCrLf & Form.CheckBox2.Text & ": X" & vbCrLf, mail)
        Assert.Contains(Form.RadioButton3.Text & ": X" & vbCrLf, mail)
        Assert.Contains(Form.tabWizard.Tabs(6).Text & vbCrLf, mail)
        ' The identity tab's title and the last tab's title are expected to stay out of the mail.
        Assert.DoesNotContain(Form.tabWizard.Tabs(2).Text, mail)
        Assert.DoesNotContain(Form.tabWizard.Tabs(7).Text, mail)
        Assert.Empty(Messages)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub CancelClosesAndSaysSoOnlyWhenSendingWasTicked(ByVal sending As Boolean)
        Open()
        Form.chkSendRegistration.Checked = sending
        Form.cmdCancel.PerformClick()
        Assert.False(Form.Visible)
        ' Only a cancel with sending ticked is expected to show the register.cancelled message.
        Assert.Equal(If(sending, {Strings.GetString("register.cancelled")}, New String() {}), Messages)
    End Sub

    ''' <summary>
    ''' A stand-in for the desktop's URL opener, first on the PATH, writes down what it was given.
    ''' </summary>
    <Fact>
    Public Sub PurchasingOpensThePurchasingPage()
        Dim bin As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim opened As String = Path.Combine(bin, "opened")
        Directory.CreateDirectory(bin)
        ' The script writes its first argument into the file named opened.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & opened & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim path0 As String = Environment.GetEnvironmentVariable("PATH")
        ' Prepended with the Unix ":" separator, so this directory is searched first for xdg-open.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & path0)
        Try
            Open()
            Form.cmdPurchasing.PerformClick()
            ' The opener runs as its own process, so the test polls up to 100 times 100 ms, about
            ' 10 seconds.
            For wait As Integer = 1 To 100
                If File.Exists(opened) Then Exit For
                Thread.Sleep(100)
            Next
            ' Trim drops the newline that echo appends.
            Assert.Equal("http://www.vendor.example/purchasing.htm", File.ReadAllText(opened).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", path0)
            Directory.Delete(bin, True)
        End Try
    End Sub

    <Fact>
    Public Sub AFrenchUserInterfaceShowsTheWizardInFrench()
        ' Set before Open, so Open copies fr-FR into MySystem and the form's resources resolve in
        ' French. Dispose restores the culture.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
        Open()
        MoveTo(1)
        ' The register page's empty address is refused with the French field.empty text.
        Form.cmdNext.PerformClick()
        Assert.StartsWith("Enregistrement", Form.Text)
        Assert.Equal({"Veuillez remplir ce champ."}, Messages)
    End Sub
End Class
