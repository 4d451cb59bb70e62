' Stand-in for Outlook, a host program that is not rebuilt here (there is no COM and no Outlook).
' It hands out an empty mail item and "displays" it by writing it to standard output.

Namespace Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Class Application

        ' Gives a new, empty item of the asked type; only mail items are asked for.
        Public Function CreateItem(ByVal ItemType As OlItemType) As Object
            Return New MailItem()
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
