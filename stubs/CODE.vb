' Stand-in for the maker's licence library, which no registry serves: only the members that the
' registration wizard calls. The licence check stays in force: no active registration is ever
' found, and Activate accepts no key.
Imports System.Resources

Namespace GaldaNex.Library.Registration
    Public Class CODE
        Public Enum VSTEdition
            File
            Standard
        End Enum

        Public Enum VSTRelease
            Release
            Trial
            Standard
        End Enum

        ''' <summary>
        ''' The licence messages: license.expired, license.registered and license.invalid.
        ''' </summary>
        Public Shared ReadOnly mainres As New ResourceManager(GetType(CODE))
    End Class

    Public Class RegistrationException
        Inherits Exception

        Public Sub New(ByVal comment As String)
            MyBase.New(comment)
            Me.Comment = comment
        End Sub

        Public ReadOnly Property Comment As String
    End Class

    ''' <summary>
    ''' The user name, company and key that a licence is registered to.
    ''' </summary>
    Public Class RegistrationInfo
        Public ReadOnly Property UserName As String = ""
        Public ReadOnly Property CompanyName As String = ""
        Public ReadOnly Property RegCode As String = ""
    End Class

    Public Class License
        Public Sub New(ByVal release As CODE.VSTRelease, ByVal edition As CODE.VSTEdition)
            Me.Release = release
            Me.Edition = edition
        End Sub

        Public ReadOnly Property Release As CODE.VSTRelease
        Public ReadOnly Property Edition As CODE.VSTEdition
        Public ReadOnly Property Registration As New RegistrationInfo
        Public Property IsTrial As Boolean
        Public ReadOnly Property Expired As Boolean

        Public ReadOnly Property ProductName As String
            Get
                Return "GaldaNex " & Edition.ToString()
            End Get
        End Property

        Public ReadOnly Property ProductVersion As String
            Get
                Return Release.ToString()
            End Get
        End Property

        Public ReadOnly Property Title As String
            Get
                Return ProductName & " " & ProductVersion
            End Get
        End Property

        Public ReadOnly Property EditionTitle As String
            Get
                Return Edition.ToString() & " edition"
            End Get
        End Property

        ''' <summary>
        ''' Loads the active registration of this machine; there never is one.
        ''' </summary>
        Public Function Load() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' A trial keeps the empty registration that every new licence starts with.
        ''' </summary>
        Public Sub NewTrial()
            IsTrial = True
        End Sub

        ''' <summary>
        ''' Refuses every key. A key that is missing altogether cannot be checked at all.
        ''' </summary>
        Public Function Activate(ByVal userName As String, ByVal companyName As String, ByVal regCode As String) As Boolean
            If regCode = "" Then Throw New RegistrationException("No CD key was given.")
            Return False
        End Function
    End Class
End Namespace
