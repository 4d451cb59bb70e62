Partial Class SCPSampleForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents LabelSubj As System.Windows.Forms.Label
    Public WithEvents DeliverMail As System.Windows.Forms.Button
    Public WithEvents LabelTo As System.Windows.Forms.Label
    Public WithEvents FieldTo As System.Windows.Forms.TextBox
    Public WithEvents FieldSubject As System.Windows.Forms.TextBox
    Public WithEvents FieldText As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.FieldText = New System.Windows.Forms.TextBox()
        Me.FieldSubject = New System.Windows.Forms.TextBox()
        Me.FieldTo = New System.Windows.Forms.TextBox()
        Me.DeliverMail = New System.Windows.Forms.Button()
        Me.LabelSubj = New System.Windows.Forms.Label()
        Me.LabelTo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FieldText
        '
        Me.FieldText.AcceptsReturn = True
        Me.FieldText.AutoSize = False
        Me.FieldText.BackColor = System.Drawing.SystemColors.Window
        Me.FieldText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FieldText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FieldText.Location = New System.Drawing.Point(8, 88)
        Me.FieldText.MaxLength = 0
        Me.FieldText.Multiline = True
        Me.FieldText.Name = "FieldText"
        Me.FieldText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldText.Size = New System.Drawing.Size(433, 209)
        Me.FieldText.TabIndex = 10
        Me.FieldText.Text = "Hello %NAME% (%EMAIL%)!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I'm glad mail to %JOB_TITLE%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FieldSubject
        '
        Me.FieldSubject.AcceptsReturn = True
        Me.FieldSubject.AutoSize = False
        Me.FieldSubject.BackColor = System.Drawing.SystemColors.Window
        Me.FieldSubject.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FieldSubject.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FieldSubject.Location = New System.Drawing.Point(48, 64)
        Me.FieldSubject.MaxLength = 0
        Me.FieldSubject.Name = "FieldSubject"
        Me.FieldSubject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldSubject.Size = New System.Drawing.Size(393, 19)
        Me.FieldSubject.TabIndex = 9
        Me.FieldSubject.Text = "Test message for %NAME% (%EMAIL%)"
        '
        'FieldTo
        '
        Me.FieldTo.AcceptsReturn = True
        Me.FieldTo.AutoSize = False
        Me.FieldTo.BackColor = System.Drawing.SystemColors.Window
        Me.FieldTo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FieldTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FieldTo.Location = New System.Drawing.Point(48, 40)
        Me.FieldTo.MaxLength = 0
        Me.FieldTo.Name = "FieldTo"
        Me.FieldTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldTo.Size = New System.Drawing.Size(393, 19)
        Me.FieldTo.TabIndex = 8
        Me.FieldTo.Text = "Some Recipient <somerecipient@company.com>; Another Recipient <another@company.co" & _
        "m>"
        '
        'DeliverMail
        '
        Me.DeliverMail.BackColor = System.Drawing.SystemColors.Control
        Me.DeliverMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.DeliverMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeliverMail.Location = New System.Drawing.Point(8, 8)
        Me.DeliverMail.Name = "DeliverMail"
        Me.DeliverMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DeliverMail.Size = New System.Drawing.Size(433, 25)
        Me.DeliverMail.TabIndex = 11
        Me.DeliverMail.Text = "Send This message personally"
        '
        'LabelSubj
        '
        Me.LabelSubj.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSubj.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSubj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSubj.Location = New System.Drawing.Point(8, 64)
        Me.LabelSubj.Name = "LabelSubj"
        Me.LabelSubj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSubj.Size = New System.Drawing.Size(33, 17)
        Me.LabelSubj.TabIndex = 7
        Me.LabelSubj.Text = "Тема:"
        '
        'LabelTo
        '
        Me.LabelTo.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTo.Location = New System.Drawing.Point(8, 40)
        Me.LabelTo.Name = "LabelTo"
        Me.LabelTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTo.Size = New System.Drawing.Size(33, 17)
        Me.LabelTo.TabIndex = 6
        Me.LabelTo.Text = "Кому:"
        '
        'SCPSampleForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(449, 302)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.FieldText, Me.FieldSubject, Me.FieldTo, Me.DeliverMail, Me.LabelSubj, Me.LabelTo})
        Me.Name = "SCPSampleForm"
        Me.Text = "Using Component Send Personally"
        Me.ResumeLayout(False)

    End Sub

End Class
