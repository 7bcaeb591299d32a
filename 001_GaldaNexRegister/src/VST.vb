Imports GaldaNex.Library.Registration
Imports System.Globalization
Imports System.Threading
Public Module VST
#Region " Module Level Structures "
    Public Structure OS
        Dim IsWindowsXP, IsWindows9X As Boolean
        Dim Culture, UICulture As CultureInfo
    End Structure
#End Region
#Region " Module Level Declarations "
    Public CurrentEdition As CODE.VSTEdition = CODE.VSTEdition.File
    Public CurrentRelease As CODE.VSTRelease = CODE.VSTRelease.Release
    ''' <summary>
    ''' Built from the two fields above at module start, so those must stay declared before this
    ''' line.
    ''' </summary>
    Public CurrentLicense As New License(CurrentRelease, CurrentEdition)
    Public MySystem As OS
#End Region
    Public Function GetUserInfo() As String
        Dim info As String
        info = info & "Product: " & CurrentLicense.ProductName & " - " & _
            CurrentLicense.ProductVersion & ControlChars.NewLine
        info = info & "User RegCulture: " & CultureInfo.CurrentCulture.DisplayName & ControlChars.NewLine
        info = info & "User SysCulture: " & CultureInfo.CurrentUICulture.DisplayName & ControlChars.NewLine
        ' MySystem is filled in only by Main, so calling this before Main runs fails here.
        info = info & "Regional Culture: " & MySystem.Culture.DisplayName & ControlChars.NewLine
        info = info & "System Culture: " & MySystem.UICulture.DisplayName & ControlChars.NewLine
        info = info & "System Platform: " & Environment.OSVersion.Platform.ToString() & ControlChars.NewLine
        info = info & "System Version: " & Environment.OSVersion.Version.ToString() & ControlChars.NewLine
        info = info & "CD Key: " & CurrentLicense.Registration.RegCode & ControlChars.NewLine
        info = info & "Registration Name: " & CurrentLicense.Registration.UserName & ControlChars.NewLine
        info = info & "Registration Company: " & CurrentLicense.Registration.CompanyName
        Return info
    End Function
    Public Sub Main()
        'Set the system (OS) info
        MySystem.Culture = CultureInfo.CurrentCulture
        ' Both values are captured before the thread culture is overridden below, so GetUserInfo
        ' can report the original OS cultures next to the ones the app forces.
        MySystem.UICulture = CultureInfo.CurrentUICulture
        'Set the app culture to french if the os culture is french (temp)
        If Left(MySystem.UICulture.Name, 2).ToLower = "fr" Then
            ' Any UI culture whose name starts with "fr", such as fr-CA, maps to fr-FR. Every
            ' other language, and the invariant culture with its empty name, gets en-US.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
        Else
            Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("en-US")
        End If
        'Attempt to load an active registration first
        If Not CurrentLicense.Load Then
            'Failing an active registration
            'Set up a Trial Registration
            CurrentLicense.NewTrial()
        End If
        Dim RegistrationForm As New frmRegister
        RegistrationForm.ShowDialog()
    End Sub
End Module
