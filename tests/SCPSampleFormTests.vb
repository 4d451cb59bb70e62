' Presses the form's button as a user does and reads what the Outlook stand-in wrote.
Imports System.IO
Imports Xunit

Public Class SCPSampleFormTests

    Private Function Press(ByVal Form As SCPSampleForm) As String()
        Dim Output As New StringWriter()
        Dim Previous As TextWriter = Console.Out
        Console.SetOut(Output)
        ' The Finally block puts the console back even if the click throws, so later tests still
        ' write to the real output.
        Try
            Form.DeliverMail.PerformClick()
        Finally
            Console.SetOut(Previous)
        End Try
        ' A body with line breaks splits into several entries, as the second case shows.
        Return Output.ToString().Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function ShownForm() As SCPSampleForm
        Dim Form As New SCPSampleForm()
        Form.Show()
        Form.FieldTo.Text = "ann@example.org;bob@example.org"
        Form.FieldSubject.Text = "Quarterly report"
        Form.FieldText.Text = "Dear colleague, the report is attached."
        Return Form
    End Function

    <Fact>
    Public Sub FirstPressDisplaysTheMessageFromTheBoxes()
        Using Form As SCPSampleForm = ShownForm()
            Assert.Equal(New String() {
                "To: ann@example.org;bob@example.org",
                "Subject: Quarterly report",
                "Body: Dear colleague, the report is attached."}, Press(Form))
        End Using
        ' To and Body keep the form's default text, and the percent placeholders come out
        ' unchanged.
        Using Form As New SCPSampleForm()
            Form.Show()
            Form.FieldSubject.Text = "Q&A? 100% for %NAME%"
            Assert.Equal(New String() {
                "To: " & Form.FieldTo.Text,
                "Subject: Q&A? 100% for %NAME%",
                "Body: Hello %NAME% (%EMAIL%)!",
                "I'm glad mail to %JOB_TITLE%"}, Press(Form))
        End Using
    End Sub

    <Fact>
    Public Sub LaterPressClosesThatMessageAndBuildsNoOther()
        Using Form As SCPSampleForm = ShownForm()
            Press(Form)
            Form.FieldSubject.Text = "Another subject"
            ' The expected line names the first subject, not "Another subject".
            Assert.Equal(New String() {"Closed: Quarterly report"}, Press(Form))
        End Using
    End Sub

End Class
