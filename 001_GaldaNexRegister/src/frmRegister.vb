Partial Public Class frmRegister
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents tabWizard As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtOrganization As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents tbpHear As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbpActivity As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbpJobFunction As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbpUsing As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbpRegister As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Public WithEvents txtCompany As System.Windows.Forms.TextBox
    Public WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents tbpActivate As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents chkSendRegistration As System.Windows.Forms.CheckBox
    Public WithEvents txtCDKey As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbpIdentity As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents tbpFinish As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents hpWindow As System.Windows.Forms.HelpProvider
    Friend WithEvents cmdFinish As System.Windows.Forms.Button
    Friend WithEvents cmdPurchasing As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        localres = New System.Resources.ResourceManager(GetType(frmRegister))
    End Sub

#End Region

    Private localres As System.Resources.ResourceManager
    Private m_Text As String
    Private Sub frmRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
        ' The base caption is kept once so the page counter is not appended again on every move.
        ' With the third of six tabs active it reads the base text, "3", the "wizard.of" text,
        ' then "6".
        m_Text = MyBase.Text
        MyBase.Text = m_Text & (tabWizard.ActiveTab.Index + 1).ToString & localres.GetString("wizard.of") & tabWizard.Tabs.Count.ToString
        Try
            ' A trial licence fills in only the Windows logon name. A registered licence fills in
            ' all three activation fields. Any error only beeps and the form still opens.
            If VST.CurrentLicense.IsTrial Then
                Me.txtUserName.Text = System.Environment.UserName
            Else
                Me.txtUserName.Text = VST.CurrentLicense.Registration.UserName
                Me.txtCompany.Text = VST.CurrentLicense.Registration.CompanyName
                Me.txtCDKey.Text = VST.CurrentLicense.Registration.RegCode
            End If
        Catch ex As Exception
            Beep()
        End Try

    End Sub

    Private Sub frmRegister_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so returning to the form puts the caret back in the user name.
        Me.txtUserName.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves both buttons. Only forward moves are validated, and Back never is.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click, cmdBack.Click
        With tabWizard.SelectedTab
            If sender Is cmdNext Then
                'activation tab
                If .TabPage Is tbpActivate Then
                    If ActivationCanceled() Then Exit Sub
                ElseIf .TabPage Is tbpRegister Then
                    If FieldIsEmpty(txtEmail) Then Exit Sub
                ' Survey pages need at least one ticked option before moving on.
                ElseIf .TabPage Is tbpHear OrElse .TabPage Is tbpActivity OrElse .TabPage Is tbpJobFunction OrElse .TabPage Is tbpUsing Then
                    If CheckAtLeastOne(.TabPage) Then Exit Sub
                End If

                .TabControl.PerformAction(Infragistics.Win.UltraWinTabControl.UltraTabControlAction.ActivateNextTab)
            Else
                .TabControl.PerformAction(Infragistics.Win.UltraWinTabControl.UltraTabControlAction.ActivatePreviousTab)
            End If
        End With
        MyBase.Text = m_Text & (tabWizard.ActiveTab.Index + 1).ToString & localres.GetString("wizard.of") & tabWizard.Tabs.Count.ToString

    End Sub

    Private Sub tabWizard_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles tabWizard.SelectedTabChanged
        With tabWizard.SelectedTab
            ' Next is hidden on the last tab, Back is disabled on the first, and the
            ' send-registration box shows only on the first tab.
            cmdNext.Visible = (.Index + 1) < .TabControl.Tabs.Count
            cmdBack.Enabled = .Index > 0
            chkSendRegistration.Visible = .Index = 0
        End With
    End Sub

    Private Sub cmdPurchasing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPurchasing.Click
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/purchasing.htm")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono cannot open an address by itself: the desktop's opener is asked directly.
            System.Diagnostics.Process.Start("xdg-open", "http://www.vendor.example/purchasing.htm")
        End Try
    End Sub
    Private Sub chkSendRegistration_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSendRegistration.CheckedChanged
        ' Next is shown only when registration is to be sent. Otherwise the user finishes from the
        ' first tab.
        cmdNext.Visible = chkSendRegistration.Checked
    End Sub

    Private Sub cmdFinish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFinish.Click
        Try
            Dim tmsg As String
            If Me.chkSendRegistration.Checked Then
                ' A Standard release is sent as "registration" and any other release as "upgrade".
                If VST.CurrentLicense.Release = GaldaNex.Library.Registration.CODE.VSTRelease.Standard Then
                    tmsg &= "Subscribe " & Me.txtEmail.Text.Trim & " registration" & vbCrLf
                Else
                    tmsg &= "Subscribe " & Me.txtEmail.Text.Trim & " upgrade" & vbCrLf
                End If
                tmsg &= "--- GaldaNex Product Registration ---" & vbCrLf & vbCrLf

                tmsg &= VST.GetUserInfo() & vbCrLf
                tmsg &= New String("-"c, 30) & vbCrLf
                tmsg &= vbCrLf
                tmsg &= "Email: " & Me.txtEmail.Text & vbCrLf
                tmsg &= "First name: " & Me.txtFirstName.Text & vbCrLf
                tmsg &= "Last name: " & Me.txtLastName.Text & vbCrLf
                tmsg &= "Organization: " & Me.txtOrganization.Text & vbCrLf
                tmsg &= "Address: " & Me.txtAddress.Text & vbCrLf
                tmsg &= "City: " & Me.txtCity.Text & vbCrLf
                tmsg &= "State or province: " & Me.txtState.Text & vbCrLf
                tmsg &= "Zip or potal code: " & Me.txtZipCode.Text & vbCrLf
                tmsg &= "Country: " & Me.txtCountry.Text & vbCrLf
                tmsg &= "Phone: " & Me.txtPhone.Text & vbCrLf

                Dim tab As Infragistics.Win.UltraWinTabControl.UltraTab
                Dim ctrl As System.Windows.Forms.Control
                For Each tab In Me.tabWizard.Tabs
                    ' Only tabs with a Tag are written out as survey sections. A checked box or
                    ' radio button gets "X" and an unchecked one gets an empty value.
                    If Not tab.Tag Is Nothing Then
                        tmsg &= New String("-"c, 20) & vbCrLf
                        tmsg &= tab.Text & vbCrLf
                        For Each ctrl In tab.TabPage.Controls
                            If TypeOf ctrl Is CheckBox Then
                                tmsg &= ctrl.Text & ": " & IIf(CType(ctrl, CheckBox).Checked, "X", "").ToString & vbCrLf
                            ElseIf TypeOf ctrl Is RadioButton Then
                                tmsg &= ctrl.Text & ": " & IIf(CType(ctrl, RadioButton).Checked, "X", "").ToString & vbCrLf
                            End If
                        Next
                    End If
                Next
                Dim msg As New GaldaNex.Library.Email.Message
                With msg
                    .Recipients.Add("register@vendor.example", "GaldaNex Computing, Inc.", GaldaNex.Library.Email.VST.RecipientType.To)
                    .Subject = "GaldaNex Product Registration"
                    .Text = tmsg
                    .Send()
                End With
            Else
                ' Without a registration to send, Finish performs the activation itself. On
                ' failure the form stays open.
                If ActivationCanceled() Then Exit Sub
            End If
        Catch ex As GaldaNex.Library.Email.EmailException
            ' Error 32001 shows the cancelled message. Any other e-mail error only beeps.
            If ex.ErrorID = 32001 Then 'Supress failure error message
                MsgBox(localres.GetString("register.cancelled"), MsgBoxStyle.Information)
            Else
                Beep()
            End If
        Catch ex As Exception
            Beep()
        End Try
        ' Every path that reaches here returns OK, even when sending failed. Only a failed
        ' activation exits earlier.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If chkSendRegistration.Checked Then
            ' The cancelled message is shown only when the user had chosen to send a registration.
            MsgBox(localres.GetString("register.cancelled"), MsgBoxStyle.Information)
        End If
        Me.Close()
    End Sub

    Private Function ActivationCanceled() As Boolean
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
        ' Captured before Activate runs, so it compares the stored registration with what was
        ' typed. The "registered" message is shown only when the name, company or key differ from
        ' what is already registered.
        Dim sameAsRegistered As Boolean = VST.CurrentLicense.Registration.UserName = Me.txtUserName.Text.Trim _
       AndAlso VST.CurrentLicense.Registration.CompanyName = Me.txtCompany.Text.Trim AndAlso _
          VST.CurrentLicense.Registration.RegCode = txtCDKey.Text.Trim

        Try
            If VST.CurrentLicense.Activate(Me.txtUserName.Text.Trim, Me.txtCompany.Text.Trim, Me.txtCDKey.Text.Trim) Then
                ' Activate can return True for an expired licence. That is treated as a failure
                ' and IsTrial is left unchanged.
                If VST.CurrentLicense.Expired Then
                    MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.expired"), MsgBoxStyle.Critical)
                    Me.txtUserName.Focus()
                Else
                    VST.CurrentLicense.IsTrial = False
                    If Not sameAsRegistered Then
                        MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.registered") & VST.CurrentLicense.Title & vbCrLf & _
                                                VST.CurrentLicense.EditionTitle, MsgBoxStyle.Information)
                    End If
                    ' False lets the wizard move to the next tab or lets Finish close the form.
                    Return False
                End If
            Else
                MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.invalid"), MsgBoxStyle.Critical)
                Me.txtUserName.Focus()
            End If
        Catch ex As GaldaNex.Library.Registration.RegistrationException
            Try
                ' When the current licence throws a RegistrationException, it is replaced by a new
                ' Trial release, Standard edition licence, and activation is retried with the same
                ' trimmed values.
                VST.CurrentLicense = New GaldaNex.Library.Registration.License(GaldaNex.Library.Registration.CODE.VSTRelease.Trial, GaldaNex.Library.Registration.CODE.VSTEdition.Standard)
                If VST.CurrentLicense.Activate(Me.txtUserName.Text.Trim, Me.txtCompany.Text.Trim, Me.txtCDKey.Text.Trim) Then
                    If VST.CurrentLicense.Expired Then
                        MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.expired"), MsgBoxStyle.Critical)
                        Me.txtUserName.Focus()
                    Else
                        VST.CurrentLicense.IsTrial = False
                        If Not sameAsRegistered Then
                            MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.registered") & VST.CurrentLicense.ProductName, MsgBoxStyle.Information)
                        End If
                        Return False
                    End If
                Else
                    MsgBox(GaldaNex.Library.Registration.CODE.mainres.GetString("license.invalid"), MsgBoxStyle.Critical)
                    Me.txtUserName.Focus()
                End If
            Catch ex1 As GaldaNex.Library.Registration.RegistrationException
                MsgBox(ex1.Comment, MsgBoxStyle.Information)
                Me.txtUserName.Focus()
            Catch ex1 As Exception
                ' Shows the first exception's message, not ex1's, for any other failure of the
                ' retry.
                MsgBox(ex.Message, MsgBoxStyle.Information)
            End Try

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' True means activation did not succeed. Next then stays on the tab and Finish leaves the
        ' form open.
        Return True
    End Function

    Private Function FieldIsEmpty(ByVal txt As System.Windows.Forms.TextBox) As Boolean
        ' Text made only of spaces counts as empty. When the field is filled the function returns
        ' the Boolean default, False.
        If txt.Text.Trim = "" Then
            MsgBox(localres.GetString("field.empty"), MsgBoxStyle.Information)
            txt.Focus()
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns True, which blocks Next, when no check box or radio button is checked. Only direct
    ''' children of the page are checked.
    ''' </summary>
    Private Function CheckAtLeastOne(ByVal tbp As Infragistics.Win.UltraWinTabControl.UltraTabPageControl) As Boolean
        Dim ctrl As System.Windows.Forms.Control
        For Each ctrl In tbp.Controls
            If TypeOf ctrl Is CheckBox AndAlso CType(ctrl, CheckBox).Checked Then
                Return False
            ElseIf TypeOf ctrl Is RadioButton AndAlso CType(ctrl, RadioButton).Checked Then
                Return False
            End If
        Next
        MsgBox(localres.GetString("field.check"), MsgBoxStyle.Information)
        Return True
    End Function
End Class
