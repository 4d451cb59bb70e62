' Stand-in for Outlook, a host program that is not rebuilt here (there is no COM and no Outlook).
' It builds a mail item from the form's mailto string and "displays" it by writing it to standard output.

Namespace Outlook

    Public Class Application

        ' Reads To, Subject and Body from "mailto:TO?subject=SUBJECT&body=BODY", as given.
        Public Function CreateItemFromTemplate(ByVal TemplatePath As String) As Object
            Dim Rest As String = TemplatePath.Substring("mailto:".Length)
            Dim SubjectAt As Integer = Rest.IndexOf("?subject=")
            Dim BodyAt As Integer = Rest.IndexOf("&body=", SubjectAt)
            Dim Item As New MailItem()
            Item.To = Rest.Substring(0, SubjectAt)
            Item.Subject = Rest.Substring(SubjectAt + "?subject=".Length, BodyAt - SubjectAt - "?subject=".Length)
            Item.Body = Rest.Substring(BodyAt + "&body=".Length)
            Return Item
        End Function

    End Class

    Public Class MailItem

        Public [To] As String
        Public Subject As String
        Public Body As String

        Public Sub Display()
            Console.WriteLine("To: " & [To])
            Console.WriteLine("Subject: " & Subject)
            Console.WriteLine("Body: " & Body)
        End Sub

        Public Sub Close()
            Console.WriteLine("Closed: " & Subject)
        End Sub

    End Class

End Namespace
