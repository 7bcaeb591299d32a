' Stand-in for the maker's mail library, which no registry serves: only the members that the
' registration wizard calls. Send hands the message to System.Net.Mail, which writes it as an
' .eml file into the pickup folder that the GALDANEX_MAIL_PICKUP environment variable names
' (by default the GaldaNexMail folder in the temporary folder).
Imports System.IO
Imports System.Net.Mail

Namespace GaldaNex.Library.Email
    Public Class VST
        Public Enum RecipientType
            [To]
        End Enum
    End Class

    Public Class EmailException
        Inherits Exception

        Public Sub New(ByVal errorID As Integer, ByVal inner As Exception)
            MyBase.New(inner.Message, inner)
            Me.ErrorID = errorID
        End Sub

        Public ReadOnly Property ErrorID As Integer
    End Class

    Public Class RecipientCollection
        Friend ReadOnly Addresses As New MailAddressCollection

        Public Sub Add(ByVal address As String, ByVal name As String, ByVal type As VST.RecipientType)
            Addresses.Add(New MailAddress(address, name))
        End Sub
    End Class

    Public Class Message
        Public ReadOnly Property Recipients As New RecipientCollection
        Public Property Subject As String
        Public Property Text As String

        ''' <summary>
        ''' A message that cannot be delivered raises EmailException with the SMTP status code.
        ''' </summary>
        Public Sub Send()
            Using mail As New MailMessage()
                mail.From = New MailAddress("registration@localhost")
                For Each address As MailAddress In Recipients.Addresses
                    mail.To.Add(address)
                Next
                mail.Subject = Subject
                mail.Body = Text
                Dim folder As String = Environment.GetEnvironmentVariable("GALDANEX_MAIL_PICKUP")
                If String.IsNullOrEmpty(folder) Then folder = Path.Combine(Path.GetTempPath(), "GaldaNexMail")
                Using client As New SmtpClient()
                    client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                    client.PickupDirectoryLocation = folder
                    Try
                        Directory.CreateDirectory(folder)
                        client.Send(mail)
                    Catch ex As SmtpException
                        Throw New EmailException(CInt(ex.StatusCode), ex)
                    Catch ex As IOException
                        Throw New EmailException(CInt(SmtpStatusCode.GeneralFailure), ex)
                    End Try
                End Using
            End Using
        End Sub
    End Class
End Namespace
