' Has Outlook create a mail item, fills its To, Subject and Body from the boxes, displays it, and
' wraps that item in a TMMailItem with a SimpleMergeFactory. The wrapper is kept in TMItem, so it
' outlives the click handler.
Imports SendPersonLib

Public Class SCPSampleForm

    Private WithEvents TMItem As SendPersonLib.TMMailItem
    Private OlApplication As Outlook.Application

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New SCPSampleForm())
    End Sub

    Private Sub DeliverMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeliverMail.Click
        ' Only the first press builds a message. Once TMItem is set, each later press calls Close
        ' with MESSAGE_CLOSE on that same wrapper, since TMItem is never cleared.
        If TMItem Is Nothing Then
            'Create an Outlook item
            OlApplication = New Outlook.Application()
            Dim MyItem As Outlook.MailItem _
                = DirectCast(OlApplication.CreateItem(Outlook.OlItemType.olMailItem), Outlook.MailItem)
            MyItem.To = FieldTo.Text
            MyItem.Subject = FieldSubject.Text
            MyItem.Body = FieldText.Text

            MyItem.Display()
            TMItem = New TMMailItem(MyItem, New TMMailItemPlugin.SimpleMergeFactory())
        Else
            TMItem.Close(TMInspectorCloseCFG.MESSAGE_CLOSE)
        End If
    End Sub

End Class
