' Stand-in for the SendPersonLib component, which no package serves here: it keeps the Outlook
' stand-in's mail item with its merge factory and closes that message on request.

Namespace SendPersonLib

    Public Enum TMInspectorCloseCFG
        MESSAGE_CLOSE
    End Enum

    Public Class TMMailItem

        Private ReadOnly Item As Outlook.MailItem
        Private ReadOnly MergeFactory As TMMailItemPlugin.SimpleMergeFactory

        Public Sub New(ByVal Item As Outlook.MailItem, ByVal MergeFactory As TMMailItemPlugin.SimpleMergeFactory)
            Me.Item = Item
            Me.MergeFactory = MergeFactory
        End Sub

        Public Sub Close(ByVal CloseCFG As TMInspectorCloseCFG)
            Item.Close()
        End Sub

    End Class

    Namespace TMMailItemPlugin

        Public Class SimpleMergeFactory
        End Class

    End Namespace

End Namespace
